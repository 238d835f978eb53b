' Keeps the employee records of a payroll database in a Windows Forms screen, loading the
' Employees and Wages tables at start and always narrowing the Wages view to the employee under
' the cursor. The form switches between a browse mode and an edit mode through EnableEditing: New
' and Open enter edit mode, Save runs ValidateUserInput before writing and refilling, and Cancel
' either drops the new row or reverts the changed one. Delete removes an employee's wage rows and
' then the employee, and writes both tables. A side panel with a web browser is slid open or shut
' by the Help button.
Imports System
Imports System.Data
Imports System.Windows.Forms
Public Class Main
    ''' <summary>
    ''' Commits pending grid and control edits to the Employees table and writes it to the database;
    ''' it writes no Wages changes and leaves edit mode as it is.
    ''' </summary>
    Private Sub EmployeesSavetoolstripbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
      Try
        Validate()
        EmployeesBindingSource.EndEdit()
        EmployeesTableAdapter.Update(LordeTraDataSet.Employees)
      Catch ex As Exception
        ReportError("Main EmployeesSaveButton line: " & Erl() & " ", ex)
      End Try
    End Sub

    ''' <summary>
    ''' Disposes the form when it closes, so it must be created again before it can be shown.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Loads the side browser's start page before the tables are filled, so a failed fill
            ' still leaves the page loading.
            wbrowser.Navigate("http://www.vendor.example/lordetra/MainAds.aspx")
            Me.EmployeesTableAdapter.Fill(Me.LordeTraDataSet.Employees)
            Me.WagesTableAdapter.Fill(Me.LordeTraDataSet.Wages)

            ' Called after both fills so the Wages view starts narrowed to the first employee's
            ' rows.
            SetWagesBindingSourceFilter()

            ' Example: with 3 rows and a grid Tag of "Active" the header reads "3 Active
            ' Employees"; with 1 row it reads "1 Active Employee".
            If EmployeesBindingSource.Count > 0 Then
                EmployeesDataGridView.Columns(0).HeaderText = CStr(EmployeesBindingSource.Count) & " " & EmployeesDataGridView.Tag & " " & IIf(EmployeesBindingSource.Count = 1, "Employee", "Employees")
            Else
                EmployeesDataGridView.Columns(0).HeaderText = "No " & EmployeesDataGridView.Tag & " Employees"
            End If
        Catch ex As Exception
            ReportError("Main Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form between browse mode (False) and edit mode (True); in edit mode the grids
    ''' and the EzPayroll toolbar and menu are disabled so the user cannot move to another row
    ''' before Save or Cancel.
    ''' </summary>
    Private Sub EnableEditing(ByVal Enable As Boolean)
        Try
            EmployeesDataGridView.Enabled = Not Enable
            WagesDataGridView.Enabled = Not Enable
            EzPayroll.ToolStrip.Enabled = Not Enable
            EzPayroll.MainMenuStrip.Enabled = Not Enable
            NewToolStripButton.Visible = Not Enable
            BindingNavigatorCancel.Visible = Enable
            SaveToolStripButton.Enabled = Enable
            BindingNavigatorDeleteEmployee.Visible = Not Enable
            OpenToolStripButton.Visible = Not Enable
            NotesTextBox.ReadOnly = Not Enable
            SaveToolStripButton.Enabled = Enable
            FirstNameTextBox.ReadOnly = Not Enable
            MITextBox.ReadOnly = Not Enable
            LastNameTextBox.ReadOnly = Not Enable
            AddressTextBox.ReadOnly = Not Enable
            CityTextBox.ReadOnly = Not Enable
            StateTextBox.ReadOnly = Not Enable
            ZipTextBox.ReadOnly = Not Enable
            HomePhoneTextBox.ReadOnly = Not Enable
            CellPhoneTextBox.ReadOnly = Not Enable
            ' Date pickers, combo boxes and check boxes have no ReadOnly, so they are locked
            ' through Enabled instead, which runs the other way from the text boxes.
            DateTimePickerStart.Enabled = Enable
            DOBDateTimePicker.Enabled = Enable
            DateTimePickerEnd.Enabled = Enable
            AllowancesTextBox.ReadOnly = Not Enable
            cboFilingStatus.Enabled = Enable
            cboStatus.Enabled = Enable
            cboPayperiod.Enabled = Enable
            cboPaytype.Enabled = Enable
            RateTextBox.ReadOnly = Not Enable
            OvertimeRateTextBox.ReadOnly = Not Enable
            AEICCheckBox.Enabled = Enable
            BothSpousesFilingCertCheckBox.Enabled = Enable
            SSNTextBox.ReadOnly = Not Enable
            ' Puts focus on the SSN box and scrolls the detail panel to it, since the SSN is the
            ' first field ValidateUserInput checks.
            SSNTextBox.Focus()
            SSNTextBox.Show()
            PanelEmplDetail.ScrollControlIntoView(SSNTextBox)
        Catch ex As Exception
            ReportError("Main EnableEditing line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub AEICCheckBox_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AEICCheckBox.CheckStateChanged
        Try
            ' Unticking AEIC also clears Both Spouses, so a hidden box never keeps a ticked value.
            If AEICCheckBox.Checked = True Then
                BothSpousesFilingCertCheckBox.Visible = True
                lblBoth.Visible = True
            Else
                BothSpousesFilingCertCheckBox.Checked = False
                BothSpousesFilingCertCheckBox.Visible = False
                lblBoth.Visible = False
            End If
        Catch ex As Exception
            ReportError("Main AEICCheck line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub BindingNavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCancel.Click
        ' Only a row added by New is removed. A modified row gets back the values it had.
        If BindingNavigatorCancel.Tag = "New" Then
            EmployeesBindingSource.Remove(EmployeesBindingSource.Current)
        Else
            ' Current is a DataRowView here, reached late-bound; RejectChanges restores the row's
            ' values from the last fill or accept.
            EmployeesBindingSource.Current.Row.RejectChanges()
        End If
        ' Pushes the restored row values back into the bound controls before leaving edit mode.
        EmployeesBindingSource.ResetBindings(False)
        EnableEditing(False)
    End Sub

    ''' <summary>
    ''' Deletes the current employee after a Yes/No confirmation, first removing every wage row tied
    ''' to that employee's RecID, then writing both tables to the database.
    ''' </summary>
    Private Sub EmployeeDelete()
        Try
            ' With no current row a tooltip is shown on the navigator; its Tag lets the
            ' navigator's MouseEnter handler hide it again.
            If EmployeesBindingSource.Current Is Nothing Then
                With ToolTip1
                    .Tag = EmployeesBindingNavigator.Name
                    .ToolTipTitle = "Nothing to Delete"
                    .Show("You have no employees", EmployeesBindingNavigator)
                End With
                Exit Sub
            End If

            Dim MessageTxt As String = "Deleting an employee will remove important historical" & vbCrLf & _
                                       "wage information. You may instead set this employee's status" & vbCrLf & _
                                       "to 'Inactive'. Do you wish to continue deleting " & vbCrLf & _
                                       EmployeesBindingSource.Current("FormattedName") & "?"

            If MessageBox.Show(MessageTxt, "Please Confirm", MessageBoxButtons.YesNo) = DialogResult.No Then
                Exit Sub
            End If

            ' Example: for RecID 7 the filter becomes EmpID='7', so the Wages view holds only that
            ' employee's rows.
            With WagesBindingSource
                .Filter = "EmpID='" & EmployeesBindingSource.Current("RecID") & "'"
                .MoveFirst()
            End With

            ' RemoveCurrent shrinks the filtered view by one each pass, so the loop ends once the
            ' employee has no wage rows left in view.
            While WagesBindingSource.Count <> 0
                WagesBindingSource.RemoveCurrent()
            End While

            ' Removing the employee changes the current row, which raises CurrentChanged and
            ' re-filters Wages to the next employee.
            EmployeesBindingSource.RemoveCurrent()


            EmployeesBindingSource.EndEdit()
            ' The removed wage rows stay in LordeTraDataSet.Wages as pending deletions after the
            ' filter changes, so the Wages update below still sends them.
            EmployeesTableAdapter.Update(LordeTraDataSet.Employees)

            Validate()
            WagesBindingSource.EndEdit()
            WagesTableAdapter.Update(LordeTraDataSet.Wages)

            If EmployeesBindingSource.Count > 0 Then
                ' When the last employee is gone, the Delete button is disabled. Mono's grid does
                ' not follow the binding's position after RemoveCurrent, so it is moved there.
                EmployeesDataGridView.CurrentCell = EmployeesDataGridView.Rows(EmployeesBindingSource.Position).Cells(0)
                EmployeesDataGridView.CurrentRow.Selected = True
            Else
                BindingNavigatorDeleteEmployee.Enabled = False
            End If

            ' A visible PayChecksPrem form is closed once the employee list has changed.
            If PayChecksPrem.Visible = True Then
                PayChecksPrem.Close()
            End If

        Catch ex As Exception
            ReportError("Main EmployeeDelete line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the input, fills in derived fields, writes the Employees table, then refills it
    ''' and moves back to the saved employee by SSN before leaving edit mode; on a failed validation
    ''' nothing is written and edit mode stays on.
    ''' </summary>
    Private Sub EmployeeSave()
        Dim SavedSSN As String = ""
        Try
            If ValidateUserInput() = False Then Exit Sub
            ' A null Allowances value is stored as 0 before the write.
            If IsDBNull(EmployeesBindingSource.Current("Allowances")) Then EmployeesBindingSource.Current("Allowances") = 0
            Dim first As String = FirstNameTextBox.Text
            Dim last As String = LastNameTextBox.Text
            Dim MI As String = MITextBox.Text
            ' Example: "Ann", "Q", "Lee" gives "Ann Q Lee"; with an empty MI the two spaces give
            ' "Ann  Lee".
            EmployeesBindingSource.Current("FormattedName") = first & IIf(MI = "", " ", " " & MI) & " " & last
            HandOnBoxes(Me, EmployeesBindingSource)
            Validate()
            EmployeesBindingSource.EndEdit()
            EmployeesTableAdapter.Update(LordeTraDataSet.Employees)

            ' The SSN is read after the write because the refill below replaces the rows and
            ' resets the position; Find then locates the same employee again.
            If Not EmployeesBindingSource.Current Is Nothing Then SavedSSN = EmployeesBindingSource.Current("SSN")
            EmployeesTableAdapter.Fill(LordeTraDataSet.Employees)
            EmployeesBindingSource.Position = EmployeesBindingSource.Find("SSN", SavedSSN)
            EnableEditing(False)

            If PayChecksPrem.Visible = True Then
                PayChecksPrem.Close()
            End If

        Catch ex As System.Data.ConstraintException
            Clipboard.Clear()
            Clipboard.SetText(ex.Message)
            MsgBox("This SSN is already assigned to an Existing employee", MsgBoxStyle.Exclamation, "Please Verify the SSN")
        Catch x As Exception
            ReportError("Main EmployeeSave line: " & Erl() & " ", x)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the edit fields in a fixed order and stops at the first failure, showing a tooltip on
    ''' that control and returning False; the tooltip's Tag holds the control's name so moving the
    ''' mouse over that control hides it. If an exception is caught the function ends without a
    ''' Return and so yields False.
    ''' </summary>
    Private Function ValidateUserInput() As Boolean
        Dim Valid As Boolean = True
        Try
            ' check entries
            ToolTip1.ToolTipTitle = "Please Check Your Input"
            ' Example: "123-45-6789" passes, with digits at positions 1-3, 5-6 and 8-11 and a
            ' length of 11; "123-45-67" fails on length.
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
            Dim SSNIndex As Long = EmployeesBindingSource.Find("SSN", SSNTextBox.Text)
            If SSNIndex > -1 And SSNIndex <> EmployeesBindingSource.Position Then
                ' already in the table 
                ToolTip1.Tag = SSNTextBox.Name
                ToolTip1.Show("This SSN belongs to an existing employee", SSNTextBox)
                Valid = False
                Return Valid
            End If

            If LastNameTextBox.TextLength = 0 Then
                ToolTip1.Tag = LastNameTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Last Name is Required", LastNameTextBox)
                Valid = False
                Return Valid
            End If


            ' An empty MI and an empty Allowances box are filled in here even if a later check
            ' fails and nothing is saved.
            If MITextBox.TextLength = 0 Then EmployeesBindingSource.Current("MI") = ""

            If FirstNameTextBox.TextLength = 0 Then
                ToolTip1.Tag = FirstNameTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's First Name is Required", FirstNameTextBox)
                Valid = False
                Return Valid
            End If

            ' we check the allownaces
            If AllowancesTextBox.TextLength = 0 Then
                AllowancesTextBox.Text = "0"
            End If


            If Not IsNumeric(RateTextBox.Text) Then
                ToolTip1.Tag = RateTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Pay Rate is Required", RateTextBox)
                Valid = False
                Return Valid
            End If

            ' A numeric rate of zero is rejected just like a missing one, with the same message.
            If CDbl(RateTextBox.Text) = 0 Then
                ToolTip1.Tag = RateTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Pay Rate is Required", RateTextBox)
                Valid = False
                Return Valid
            End If

            ' Overtime is only checked for hourly pay, matching the overtime box being shown only
            ' for the first pay type.
            If cboPaytype.Text = "Hourly" Then
                If Not IsNumeric(OvertimeRateTextBox.Text) Then
                    ToolTip1.Tag = OvertimeRateTextBox.Name
                    ToolTip1.ToolTipTitle = "Please Check your Entry"
                    ToolTip1.Show("Employee's Overtime Pay Rate is Required", OvertimeRateTextBox)
                    Valid = False
                    Return Valid
                End If

                If CDbl(OvertimeRateTextBox.Text) = 0 Then
                    ToolTip1.Tag = OvertimeRateTextBox.Name
                    ToolTip1.ToolTipTitle = "Please Check your Entry"
                    ToolTip1.Show("Employee's Overtime Pay Rate is Required", OvertimeRateTextBox)
                    Valid = False
                    Return Valid
                End If

            End If

            ' The end date is only compared while it is shown, which happens for any status but
            ' the first.
            If DateTimePickerEnd.Visible = True And DateTimePickerEnd.Value < DateTimePickerStart.Value Then
                ToolTip1.Tag = DateTimePickerEnd.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employment end date must be After employment start date", DateTimePickerEnd)
                Valid = False
                Return Valid
            End If


            If cboPaytype.Text = "Salaried" And cboPayperiod.Text = "Daily" Then
                ToolTip1.Tag = cboPayperiod.Name
                ToolTip1.ToolTipTitle = "Invalid Pay Period"
                ToolTip1.Show("Daily is not a valid selection for Salaried Employees", cboPayperiod)
                Valid = False
                Return Valid
            End If

            Return Valid

        Catch x As Exception
            ReportError("Main ValidateInput line: " & Erl() & " ", x)
        End Try
    End Function


    ''' <summary>
    ''' Hides the validation tooltip when the mouse moves over the control it was shown on, matched
    ''' by the name stored in the tooltip's Tag.
    ''' </summary>
    Private Sub ErrorTextBoxMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SSNTextBox.MouseMove, LastNameTextBox.MouseMove, FirstNameTextBox.MouseMove, OvertimeRateTextBox.MouseMove, RateTextBox.MouseMove, DateTimePickerEnd.MouseMove, cboPayperiod.MouseMove
        If ToolTip1.Active = True And ToolTip1.Tag = sender.name Then
            ToolTip1.Hide(sender)
        End If
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        EmployeeSave()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        Try
            ' AddNew comes first so the defaults below are written into the new row through the
            ' bindings. With index 0 everywhere, the row starts as Daily, Single, Hourly and
            ' Active.
            ' Mono's AddNew leaves the position where it was, so the new row is made current.
            EmployeesBindingSource.Position = EmployeesBindingSource.IndexOf(EmployeesBindingSource.AddNew())
            ' A new employee's birth date starts 15 years before today.
            DOBDateTimePicker.Value = DateAdd(DateInterval.Year, -15, Now)
            cboPayperiod.SelectedIndex = 0
            cboFilingStatus.SelectedIndex = 0
            cboPaytype.SelectedIndex = 0
            cboStatus.SelectedIndex = 0
            ' The new row's AEIC is null, which the box cannot show: it starts unticked, and so
            ' does Both Spouses through CheckStateChanged.
            AEICCheckBox.Checked = False
            ' Marks this edit as a new row so Cancel removes it instead of reverting it.
            BindingNavigatorCancel.Tag = "New"
            EnableEditing(True)
        Catch ex As Exception
            ReportError("Main New Button line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enters edit mode on the current employee; with no employees a tooltip is shown on the
    ''' navigator instead.
    ''' </summary>
    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        Try
            If EmployeesBindingSource.Current Is Nothing Then
                With ToolTip1
                    .Tag = EmployeesBindingNavigator.Name
                    .ToolTipTitle = "Nothing to Modify"
                    .Show("You have no employees", EmployeesBindingNavigator)
                End With
                Exit Sub
            End If
            ' An empty Tag makes Cancel revert the row's values rather than remove it.
            BindingNavigatorCancel.Tag = ""
            EnableEditing(True)

        Catch ex As Exception
            ReportError("Main Open Button line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub cboPaytype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPaytype.SelectedIndexChanged
        ' The overtime rate box is shown only for pay type index 0; its label follows through
        ' VisibleChanged.
        OvertimeRateTextBox.Visible = cboPaytype.SelectedIndex = 0
    End Sub

    Private Sub OvertimeRateTextBox_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OvertimeRateTextBox.VisibleChanged
        OvertimeRateLabel.Visible = OvertimeRateTextBox.Visible
    End Sub

    ''' <summary>
    ''' Keeps Both Spouses enabled exactly when AEIC is, so EnableEditing only has to set AEIC.
    ''' </summary>
    Private Sub AEICCheckBox_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AEICCheckBox.EnabledChanged
        BothSpousesFilingCertCheckBox.Enabled = sender.enabled
    End Sub

    Private Sub BindingNavigatorDeleteEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteEmployee.Click
        EmployeeDelete()
    End Sub

    ''' <summary>
    ''' Narrows the Wages view to the current employee, or clears the filter so all wages show when
    ''' there is no current employee.
    ''' </summary>
    Private Sub SetWagesBindingSourceFilter()
        Try
            If EmployeesBindingSource.Current Is Nothing Then
                WagesBindingSource.Filter = Nothing
            Else
                ' Example: RecID 7 gives the filter EmpID=7.
                WagesBindingSource.Filter = "EmpID=" & EmployeesBindingSource.Current("RecID")
            End If
        Catch ex As Exception
            ReportError("Main SetWagesFilter line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of current row, including after adds and removals, so the wage filter
    ''' and the count in the grid header stay in step with the list.
    ''' </summary>
    Private Sub EmployeesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.CurrentChanged
        Try
            SetWagesBindingSourceFilter()
            If EmployeesBindingSource.Count > 0 Then
                EmployeesDataGridView.Columns(0).HeaderText = CStr(EmployeesBindingSource.Count) & " " & EmployeesDataGridView.Tag & " " & IIf(EmployeesBindingSource.Count = 1, "Employee", "Employees")
            Else
                EmployeesDataGridView.Columns(0).HeaderText = "No " & EmployeesDataGridView.Tag & " Employees"
            End If
        Catch ex As Exception
            ReportError("Main EmpBindingCurrentChanged line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The filter is only reset when rows exist; the wage grid is repainted either way.
    ''' </summary>
    Private Sub EmployeesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingSource.PositionChanged
        Try
            If EmployeesBindingSource.Count > 0 Then SetWagesBindingSourceFilter()
            WagesDataGridView.Refresh()
        Catch ex As Exception
            ReportError("Main EmpBindPositionChanged line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub AllowancesTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowancesTextBox.KeyPress
        ' Allows only digits and backspace. With MaxLength 2, typed allowances range from 0 to
        ' 99.
        If Not IsNumeric(e.KeyChar) And Not (e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Converts names, city and state to proper case when the box loses focus, so "NEW YORK"
    ''' becomes "New York".
    ''' </summary>
    Private Sub FirstNameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstNameTextBox.Validated, MITextBox.Validated, LastNameTextBox.Validated, CityTextBox.Validated, StateTextBox.Validated
        sender.text = StrConv(sender.Text, VbStrConv.ProperCase)
    End Sub

    ''' <summary>
    ''' Replaces a non-numeric rate with 0 and shows the value as currency once the box is left, so
    ''' "12.5" shows as $12.50 under a US culture.
    ''' </summary>
    Private Sub RateTextValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles RateTextBox.Validated, OvertimeRateTextBox.Validated

        Try
            If IsNumeric(sender.text) = False Then sender.text = "0"
            sender.Text = FormatCurrency(sender.Text)
        Catch ex As Exception
            ReportError("Main RateValidate line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Formats text set by binding or code rather than by typing, since typed text sets Modified
    ''' and is left alone until Validated.
    ''' </summary>
    Private Sub RateTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RateTextBox.TextChanged, OvertimeRateTextBox.TextChanged
        If Not sender.Modified And IsNumeric(sender.text) Then
            sender.Text = FormatCurrency(sender.Text)
        End If
    End Sub

    ''' <summary>
    ''' Hides the "nothing to delete" or "nothing to modify" tooltip once the mouse reaches the
    ''' navigator it was shown on.
    ''' </summary>
    Private Sub EmployeesBindingNavigator_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeesBindingNavigator.MouseEnter
        If ToolTip1.Tag = EmployeesBindingNavigator.Name Then ToolTip1.Hide(EmployeesBindingNavigator)
    End Sub

    Private Sub DateTimePickerEnd_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePickerEnd.VisibleChanged
        TerminationDateLabel.Visible = sender.visible
    End Sub

    ''' <summary>
    ''' The end date picker is hidden for status index 0 and shown for any other; its label follows
    ''' through VisibleChanged.
    ''' </summary>
    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        If cboStatus.SelectedIndex = 0 Then
            DateTimePickerEnd.Visible = False
        Else
            DateTimePickerEnd.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Asks for a printer, with print to file turned off, and passes the chosen settings to
    ''' PrintScreen only when the dialog returns OK.
    ''' </summary>
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        Try
            With PrintDialog1
                .AllowPrintToFile = False
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    PrintScreen(.PrinterSettings)
                End If

            End With
        Catch ex As Exception
            ReportError("Main PrintButton line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Slides the splitter between the two panels: each branch moves it to one end, backs off 9
    ''' pixels, and then steps it 3 pixels at a time with DoEvents so each step is painted.
    ''' </summary>
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click

        If SplitContainer1.Panel2.Width < SplitContainer1.Panel1.Width Then
            SplitContainer1.SplitterDistance = 0
            SplitContainer1.SplitterDistance += 9
            While SplitContainer1.Panel1.Width <> SplitContainer1.Panel1MinSize
                SplitContainer1.SplitterDistance -= 3
                System.Windows.Forms.Application.DoEvents()
            End While
            ' Reloads the start page each time the panel is opened, so any page reached by
            ' browsing is replaced.
            wbrowser.Navigate("http://www.vendor.example/lordetra/MainAds.aspx")
        Else
            ' 1000 pushes the splitter toward the far end so the stepping below closes Panel2 down
            ' to its minimum width.
            SplitContainer1.SplitterDistance = 1000
            SplitContainer1.SplitterDistance -= 9
            While SplitContainer1.Panel2.Width <> SplitContainer1.Panel2MinSize
                SplitContainer1.SplitterDistance += 3
                System.Windows.Forms.Application.DoEvents()
            End While
        End If

    End Sub

    Private Sub wbrowser_DocumentTitleChanged(sender As Object, e As EventArgs) Handles wbrowser.DocumentTitleChanged
        ' When the wide panel has navigated to a page outside the site it started on, the panel is
        ' slid shut the same way as in the Help handler.
        If SplitContainer1.Panel2.Width > SplitContainer1.Panel1.Width And wbrowser.Document.Url.ToString().IndexOf("http://www.vendor.example") = -1 Then
            SplitContainer1.SplitterDistance = 1000
            SplitContainer1.SplitterDistance -= 9
            While SplitContainer1.Panel2.Width <> SplitContainer1.Panel2MinSize
                SplitContainer1.SplitterDistance += 3
                System.Windows.Forms.Application.DoEvents()
            End While
        End If
    End Sub
End Class
