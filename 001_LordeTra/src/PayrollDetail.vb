''' <summary>
''' Shows and edits the payroll settings of the employee row it is given. It neither ends the
''' edit nor saves: on OK the caller does.
''' </summary>
Public Class PayrollDetail
    ''' <summary>
    ''' The caller's row; Load reads every field from it and OK writes every field back into it, so
    ''' the form holds no separate copy of the values.
    ''' </summary>
    Private EmpRow As DataRowView

    ''' <summary>
    ''' The row must be given here, because Load reads it before anything else can set it.
    ''' </summary>
    Public Sub New(ByVal row As DataRowView)
        ' This call is required by the designer.
        InitializeComponent()
        EmpRow = row
    End Sub

    ''' <summary>
    ''' Builds the control's key from the short name, so "D1" finds D1VisibleCheckBox; the key is
    ''' looked up only in the form's own Controls collection, not inside containers.
    ''' </summary>
    Private Function DeductionCheck(ByVal Name As String) As CheckBox
        Return CType(Me.Controls(Name & "VisibleCheckBox"), CheckBox)
    End Function

    ''' <summary>
    ''' The same lookup for the amount box, so "P3" finds P3CalcTextBox.
    ''' </summary>
    Private Function DeductionCalc(ByVal Name As String) As TextBox
        Return CType(Me.Controls(Name & "CalcTextBox"), TextBox)
    End Function

    ''' <summary>
    ''' The deduction boxes take the titles set in the tax calculation defaults.
    ''' </summary>
    Private Sub PayrollDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Payroll Settings - " & ColumnText(EmpRow("FormattedName"))
            ' Each combo is set by its text. When the stored text is not one of the items,
            ' SelectedIndex stays -1 and the first item is chosen instead.
            cboFilingStatus.SelectedItem = ColumnText(EmpRow("FilingStatus"))
            If cboFilingStatus.SelectedIndex = -1 Then cboFilingStatus.SelectedIndex = 0
            cboPayperiod.SelectedItem = ColumnText(EmpRow("PayPeriod"))
            If cboPayperiod.SelectedIndex = -1 Then cboPayperiod.SelectedIndex = 0
            ' Changing the pay type raises cboPaytype_SelectedIndexChanged, which shows or hides
            ' the overtime box for the loaded value.
            cboPaytype.SelectedItem = ColumnText(EmpRow("PayType"))
            If cboPaytype.SelectedIndex = -1 Then cboPaytype.SelectedIndex = 0
            ' Setting Text from code leaves Modified false, so RateTextChanged formats the stored
            ' rate as currency.
            RateTextBox.Text = ColumnText(EmpRow("Rate"))
            OvertimeRateTextBox.Text = ColumnText(EmpRow("OvertimeRate"))
            AllowancesTextBox.Text = ColumnText(EmpRow("Allowances"))
            AdditionalAllowancesTextBox.Text = ColumnText(EmpRow("AdditionalAllowances"))
            StateExemptionsTextBox.Text = ColumnText(EmpRow("StateExemptions"))
            HeadOfHouseholdCheckBox.Checked = ColumnBool(EmpRow("HeadOfHousehold"))
            ' AEIC is loaded before Both Spouses, because a change to AEIC runs
            ' AEICCheckBox_CheckStateChanged, which can uncheck Both Spouses.
            AEICCheckBox.Checked = ColumnBool(EmpRow("AEIC"))
            BothSpousesFilingCertCheckBox.Checked = ColumnBool(EmpRow("BothSpousesFilingCert"))
            ' Set here as well, because the handler runs only when AEIC's state actually changes.
            BothSpousesFilingCertCheckBox.Visible = AEICCheckBox.Checked
            With My.Settings
                D1VisibleCheckBox.Text = .DD1Title
                D2VisibleCheckBox.Text = .DD2Title
                D3VisibleCheckBox.Text = .DD3Title
                D4VisibleCheckBox.Text = .DD4Title
                P1VisibleCheckBox.Text = .PD1Title
                P2VisibleCheckBox.Text = .PD2Title
                P3VisibleCheckBox.Text = .PD3Title
                P4VisibleCheckBox.Text = .PD4Title
            End With
            ' A check box whose state already equals the stored value raises no CheckedChanged, so
            ' the line below enables each amount box directly.
            For Each Name As String In New String() {"D1", "D2", "D3", "D4", "P1", "P2", "P3", "P4"}
                DeductionCheck(Name).Checked = ColumnBool(EmpRow(Name & "Visible"))
                DeductionCalc(Name).Text = ColumnText(EmpRow(Name & "Calc"))
                DeductionCalc(Name).Enabled = DeductionCheck(Name).Checked
            Next
        Catch ex As Exception
            ReportError("PayrollDetail Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A deduction is an amount such as "25" or a percent such as "5%" (at most 100); left blank,
    ''' the default for all employees applies.
    ''' </summary>
    Private Function ValidCalc(ByVal Calc As String) As Boolean
        ' For example, " 5 % " trims to "5 %", loses the sign to "5 ", trims to "5", and passes;
        ' "150%" and "-3" fail.
        Calc = Trim(Calc)
        If Calc = "" Then Return True
        If Calc.EndsWith("%") Then
            Calc = Trim(Calc.TrimEnd("%"c))
            Return IsNumeric(Calc) AndAlso CDbl(Calc) >= 0 AndAlso CDbl(Calc) <= 100
        End If
        Return IsNumeric(Calc) AndAlso CDbl(Calc) >= 0
    End Function

    ''' <summary>
    ''' Call this only on text ValidCalc accepted, since CDec throws otherwise. For example, " 007 "
    ''' becomes "7" and "5 %" becomes "5%"; a blank box becomes a null column.
    ''' </summary>
    Private Function CalcText(ByVal Calc As String) As Object
        Calc = Trim(Calc)
        If Calc = "" Then Return DBNull.Value
        If Calc.EndsWith("%") Then Return CStr(CDec(Trim(Calc.TrimEnd("%"c)))) & "%"
        Return CStr(CDec(Calc))
    End Function

    ''' <summary>
    ''' The rules of Main's ValidateUserInput for the fields shown here, and the deduction amounts.
    ''' </summary>
    Private Function ValidateUserInput() As Boolean
        ' Each check returns at its first failure, so only one warning is shown at a time.
        Dim Valid As Boolean = True
        Try
            ToolTip1.ToolTipTitle = "Please Check Your Input"
            ' we check the allownaces
            If AllowancesTextBox.TextLength = 0 Then AllowancesTextBox.Text = "0"
            ' Blank count boxes become "0" so that CInt in OK_Button_Click has a number to read.
            If AdditionalAllowancesTextBox.TextLength = 0 Then AdditionalAllowancesTextBox.Text = "0"
            If StateExemptionsTextBox.TextLength = 0 Then StateExemptionsTextBox.Text = "0"

            ' The rate box may already hold currency text from RateTextValidated, and IsNumeric
            ' and CDbl read it in that form.
            If Not IsNumeric(RateTextBox.Text) Then
                ToolTip1.Tag = RateTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Pay Rate is Required", RateTextBox)
                Valid = False
                Return Valid
            End If

            ' A zero rate gets the same warning as a missing one.
            If CDbl(RateTextBox.Text) = 0 Then
                ToolTip1.Tag = RateTextBox.Name
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Employee's Pay Rate is Required", RateTextBox)
                Valid = False
                Return Valid
            End If

            ' Overtime is required only for Hourly, which is the pay type that shows the overtime
            ' box.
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

            ' Daily is refused for Salaried whatever the other fields hold.
            If cboPaytype.Text = "Salaried" And cboPayperiod.Text = "Daily" Then
                ToolTip1.Tag = cboPayperiod.Name
                ToolTip1.ToolTipTitle = "Invalid Pay Period"
                ToolTip1.Show("Daily is not a valid selection for Salaried Employees", cboPayperiod)
                Valid = False
                Return Valid
            End If

            ' All eight amounts are checked, including those whose box is unchecked and disabled,
            ' because OK saves every one.
            For Each Name As String In New String() {"D1", "D2", "D3", "D4", "P1", "P2", "P3", "P4"}
                If Not ValidCalc(DeductionCalc(Name).Text) Then
                    ToolTip1.Tag = DeductionCalc(Name).Name
                    ToolTip1.ToolTipTitle = "Please Check your Entry"
                    ToolTip1.Show("Enter an amount, or a percent such as 5%", DeductionCalc(Name))
                    Valid = False
                    Return Valid
                End If
            Next

            Return Valid

        Catch x As Exception
            ' After the Catch, control reaches End Function and returns the default False, so OK
            ' stops without writing.
            ReportError("PayrollDetail ValidateInput line: " & Erl() & " ", x)
        End Try
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' Validate raises Validated for the focused box, so a rate still being typed is
            ' formatted before the checks read it.
            Me.Validate()
            If ValidateUserInput() = False Then Exit Sub
            EmpRow("FilingStatus") = cboFilingStatus.Text
            EmpRow("PayPeriod") = cboPayperiod.Text
            EmpRow("PayType") = cboPaytype.Text
            ' CDec reads the currency-formatted text back into a number.
            EmpRow("Rate") = CDec(RateTextBox.Text)
            ' A salaried employee's hidden overtime box may hold anything; it is kept at zero then.
            If IsNumeric(OvertimeRateTextBox.Text) Then
                EmpRow("OvertimeRate") = CDec(OvertimeRateTextBox.Text)
            Else : EmpRow("OvertimeRate") = 0
            End If
            ' CInt cannot meet a blank here, because ValidateUserInput filled blanks with "0".
            EmpRow("Allowances") = CInt(AllowancesTextBox.Text)
            EmpRow("AdditionalAllowances") = CInt(AdditionalAllowancesTextBox.Text)
            EmpRow("StateExemptions") = CInt(StateExemptionsTextBox.Text)
            EmpRow("HeadOfHousehold") = HeadOfHouseholdCheckBox.Checked
            EmpRow("AEIC") = AEICCheckBox.Checked
            EmpRow("BothSpousesFilingCert") = BothSpousesFilingCertCheckBox.Checked
            ' The amount is stored even when its box is unchecked, so unchecking keeps the amount
            ' for later.
            For Each Name As String In New String() {"D1", "D2", "D3", "D4", "P1", "P2", "P3", "P4"}
                EmpRow(Name & "Visible") = DeductionCheck(Name).Checked
                EmpRow(Name & "Calc") = CalcText(DeductionCalc(Name).Text)
            Next
            ' Setting DialogResult on a form shown modally closes it and returns OK to the caller.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ReportError("PayrollDetail OK line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub cboPaytype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPaytype.SelectedIndexChanged
        ' This tests the index while ValidateUserInput tests the text; both depend on the first
        ' item being Hourly.
        OvertimeRateTextBox.Visible = cboPaytype.SelectedIndex = 0
        OvertimeRateLabel.Visible = cboPaytype.SelectedIndex = 0
    End Sub

    Private Sub AEICCheckBox_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AEICCheckBox.CheckStateChanged
        ' Both Spouses Filing applies only with AEIC. Unchecking AEIC clears it as well as
        ' hiding it.
        If Not AEICCheckBox.Checked Then BothSpousesFilingCertCheckBox.Checked = False
        BothSpousesFilingCertCheckBox.Visible = AEICCheckBox.Checked
    End Sub

    Private Sub DeductionCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles D1VisibleCheckBox.CheckedChanged, D2VisibleCheckBox.CheckedChanged, D3VisibleCheckBox.CheckedChanged, D4VisibleCheckBox.CheckedChanged, P1VisibleCheckBox.CheckedChanged, P2VisibleCheckBox.CheckedChanged, P3VisibleCheckBox.CheckedChanged, P4VisibleCheckBox.CheckedChanged
        ' The first two characters of the sender's name pick the box, so P3VisibleCheckBox enables
        ' or disables P3CalcTextBox.
        DeductionCalc(Mid(sender.Name, 1, 2)).Enabled = sender.Checked
    End Sub

    Private Sub AllowancesTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AllowancesTextBox.KeyPress, AdditionalAllowancesTextBox.KeyPress, StateExemptionsTextBox.KeyPress
        ' Allows only digits and backspace.
        If Not IsNumeric(e.KeyChar) And Not (e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub RateTextValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles RateTextBox.Validated, OvertimeRateTextBox.Validated
        Try
            ' Text that is not a number becomes "0", which ValidateUserInput then refuses as a
            ' zero rate.
            If IsNumeric(sender.text) = False Then sender.text = "0"
            ' The result follows the current culture, for example "12.5" becomes "$12.50" under US
            ' settings.
            sender.Text = FormatCurrency(sender.Text)
        Catch ex As Exception
            ReportError("PayrollDetail RateValidate line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub RateTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RateTextBox.TextChanged, OvertimeRateTextBox.TextChanged
        ' Formats only text that was not typed by the user, such as the value read from the row.
        If Not sender.Modified And IsNumeric(sender.text) Then
            ' Once the user types, Modified is true, so text being typed is never reformatted
            ' partway through.
            sender.Text = FormatCurrency(sender.Text)
        End If
    End Sub

    Private Sub ErrorTextBoxMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OvertimeRateTextBox.MouseMove, RateTextBox.MouseMove, cboPayperiod.MouseMove, D1CalcTextBox.MouseMove, D2CalcTextBox.MouseMove, D3CalcTextBox.MouseMove, D4CalcTextBox.MouseMove, P1CalcTextBox.MouseMove, P2CalcTextBox.MouseMove, P3CalcTextBox.MouseMove, P4CalcTextBox.MouseMove
        ' The Tag holds the name of the box whose warning is showing, so moving the pointer over
        ' another box leaves that warning in place.
        If ToolTip1.Active = True And ToolTip1.Tag = sender.name Then
            ToolTip1.Hide(sender)
        End If
    End Sub
End Class
