''' <summary>
''' The tax calculation defaults for all employees. Each tax is "Automatic", a fixed amount, or a
''' percent of gross written as the number followed by "%"; each deduction is a fixed amount or
''' such a percent.
''' </summary>
Public Class formOverrides

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' These designer fields are the three taxable flags of each pay deduction. Load and Save copy
    ''' each one to and from its setting.
    ''' </summary>
    Friend WithEvents chkP3StateTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3FedTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkP4SSMedTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents chkP4StateTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents chkP4FedTaxable As System.Windows.Forms.CheckBox

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Cancel must close even while a box holds a refused entry.
        btnCancel.CausesValidation = False

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This releases the designer's components only when called from Dispose, not from the
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub formOverrides_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With My.Settings
                ' The four taxes have an Automatic button. The eight deductions have only Fixed
                ' and Perc, so their settings are expected as an amount or a percent.
                ShowCalc("Fed", .FedCalculation)
                ShowCalc("State", .StateCalculation)
                ShowCalc("SS", .SSCalculation)
                ShowCalc("Medi", .MediCalculation)
                ShowCalc("D1", .DD1Calc)
                ShowCalc("D2", .DD2Calc)
                ShowCalc("D3", .DD3Calc)
                ShowCalc("D4", .DD4Calc)
                ShowCalc("P1", .PD1Calc)
                ShowCalc("P2", .PD2Calc)
                ShowCalc("P3", .PD3Calc)
                ShowCalc("P4", .PD4Calc)
                txtD1Title.Text = .DD1Title
                txtD2Title.Text = .DD2Title
                txtD3Title.Text = .DD3Title
                txtD4Title.Text = .DD4Title
                txtP1Title.Text = .PD1Title
                txtP2Title.Text = .PD2Title
                txtP3Title.Text = .PD3Title
                txtP4Title.Text = .PD4Title
                ' Each flag is copied across as it is; nothing else on the form reads these boxes.
                chkP1FedTaxable.Checked = .PD1FedTaxable
                chkP1StateTaxable.Checked = .PD1StateTaxable
                chkP1SSMedTaxable.Checked = .PD1SSMedTaxable
                chkP2FedTaxable.Checked = .PD2FedTaxable
                chkP2StateTaxable.Checked = .PD2StateTaxable
                chkP2SSMedTaxable.Checked = .PD2SSMedTaxable
                chkP3FedTaxable.Checked = .PD3FedTaxable
                chkP3StateTaxable.Checked = .PD3StateTaxable
                chkP3SSMedTaxable.Checked = .PD3SSMedTaxable
                chkP4FedTaxable.Checked = .PD4FedTaxable
                chkP4StateTaxable.Checked = .PD4StateTaxable
                chkP4SSMedTaxable.Checked = .PD4SSMedTaxable
            End With
        Catch ex As Exception
            ReportError("formOverrides Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Function Box(ByVal Name As String) As Control
        ' The search reaches into tab pages and group boxes and returns the first match. A name
        ' with no control throws, and the caller's Try catches it.
        Return Me.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>
    ''' Checks the radio button that matches a setting and puts its number in the box. The
    ''' handler is called here too, since a button already checked raises no CheckedChanged.
    ''' </summary>
    Private Sub ShowCalc(ByVal Base As String, ByVal Calc As String)
        Dim rdo As RadioButton
        If Calc = "Automatic" Then
            ' For example, "12.5%" checks rdoFedPerc. The handler call enables txtFedPerc and
            ' clears txtFedFixed, and then "12.5" goes into txtFedPerc.
            rdo = Box("rdo" & Base & "Automatic")
        ElseIf Calc.EndsWith("%") Then
            rdo = Box("rdo" & Base & "Perc")
        Else
            rdo = Box("rdo" & Base & "Fixed")
        End If
        rdo.Checked = True
        ' The box text is set after this call, because the handler clears the box that is not
        ' chosen.
        rdoCheckedChanged(rdo, EventArgs.Empty)
        If Calc <> "Automatic" Then Box("txt" & Mid(rdo.Name, 4)).Text = Calc.TrimEnd("%"c)
    End Sub

    Private Function CalcOf(ByVal Base As String) As String
        ' This is the reverse of ShowCalc: "12.50" in txtFedPerc gives "12.5%". It runs only after
        ' EntryProblem has passed every enabled box, so CDbl gets a number.
        If CType(Box("rdo" & Base & "Perc"), RadioButton).Checked Then Return CStr(CDbl(Box("txt" & Base & "Perc").Text)) & "%"
        If CType(Box("rdo" & Base & "Fixed"), RadioButton).Checked Then Return CStr(CDbl(Box("txt" & Base & "Fixed").Text))
        Return "Automatic"
    End Function

    Private Sub rdoCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFedAutomatic.CheckedChanged, rdoFedFixed.CheckedChanged, rdoFedPerc.CheckedChanged, rdoStateAutomatic.CheckedChanged, rdoStateFixed.CheckedChanged, rdoStatePerc.CheckedChanged, rdoSSAutomatic.CheckedChanged, rdoSSFixed.CheckedChanged, rdoSSPerc.CheckedChanged, rdoMediAutomatic.CheckedChanged, rdoMediFixed.CheckedChanged, rdoMediPerc.CheckedChanged, rdoD1Fixed.CheckedChanged, rdoD1Perc.CheckedChanged, rdoD2Fixed.CheckedChanged, rdoD2Perc.CheckedChanged, rdoD3Fixed.CheckedChanged, rdoD3Perc.CheckedChanged, rdoD4Fixed.CheckedChanged, rdoD4Perc.CheckedChanged, rdoP1Fixed.CheckedChanged, rdoP1Perc.CheckedChanged, rdoP2Fixed.CheckedChanged, rdoP2Perc.CheckedChanged, rdoP3Fixed.CheckedChanged, rdoP3Perc.CheckedChanged, rdoP4Fixed.CheckedChanged, rdoP4Perc.CheckedChanged
        ' Runs for the button being unchecked as well; only the checked one sets the boxes.
        ' InitializeComponent checks a button before naming it; Load sets the boxes then.
        If Not sender.Checked Or sender.Name = "" Then Exit Sub
        ' rdoFedFixed names the box txtFedFixed; Automatic names none.
        Dim Chosen As String = Mid(sender.Name, 4)
        ' For example, "FedAutomatic" and "FedPerc" both reduce to "Fed".
        Dim Base As String = Replace(Replace(Replace(Chosen, "Automatic", ""), "Fixed", ""), "Perc", "")
        ' Automatic has no box of its own, so choosing it disables and clears both Fixed and Perc.
        For Each Kind As String In New String() {"Fixed", "Perc"}
            Dim txt As Control = Box("txt" & Base & Kind)
            txt.Enabled = (Base & Kind = Chosen)
            ' A cleared, disabled box is skipped by EntryProblem, so a value left over from the
            ' other kind is neither checked nor saved.
            If Not txt.Enabled Then txt.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' The warning for an entry, or "" when it is fine. A disabled box is not used.
    ''' </summary>
    Private Function EntryProblem(ByVal txt As Control) As String
        If Not txt.Enabled Then Return ""
        If txt.Name.EndsWith("Title") Then
            If Trim(txt.Text) = "" Then Return "A deduction title is required"
            Return ""
        End If
        ' For example, "-2" gets the negative warning, and "150" is refused in a Perc box but
        ' accepted in a Fixed one.
        If Not IsNumeric(txt.Text) Then Return "Please enter a number"
        If CDbl(txt.Text) < 0 Then Return "The amount can not be negative"
        If txt.Name.EndsWith("Perc") AndAlso CDbl(txt.Text) > 100 Then Return "The percent can not be over 100"
        Return ""
    End Function

    Private Sub txtValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFedFixed.Validating, txtFedPerc.Validating, txtStateFixed.Validating, txtStatePerc.Validating, txtSSFixed.Validating, txtSSPerc.Validating, txtMediFixed.Validating, txtMediPerc.Validating, txtD1Title.Validating, txtD1Fixed.Validating, txtD1Perc.Validating, txtD2Title.Validating, txtD2Fixed.Validating, txtD2Perc.Validating, txtD3Title.Validating, txtD3Fixed.Validating, txtD3Perc.Validating, txtD4Title.Validating, txtD4Fixed.Validating, txtD4Perc.Validating, txtP1Title.Validating, txtP1Fixed.Validating, txtP1Perc.Validating, txtP2Title.Validating, txtP2Fixed.Validating, txtP2Perc.Validating, txtP3Title.Validating, txtP3Fixed.Validating, txtP3Perc.Validating, txtP4Title.Validating, txtP4Fixed.Validating, txtP4Perc.Validating
        Dim Problem As String = EntryProblem(sender)
        If Problem <> "" Then
            ' Cancel keeps the focus in the box until the entry is fixed. The Tag records which
            ' box owns the warning, for the other handlers.
            e.Cancel = True
            ToolTip1.Tag = sender.Name
            ToolTip1.ToolTipTitle = "Please Check your Entry"
            ToolTip1.Show(Problem, sender)
        ElseIf ToolTip1.Tag = sender.Name Then
            ToolTip1.Hide(sender)
        End If
    End Sub

    Private Sub txtFedPerc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFedPerc.KeyPress
        ' Digits, one decimal point and backspace only.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Then Exit Sub
        ' Only txtFedPerc uses this filter. InStr returns 0 while there is no point yet, so a
        ' second point is dropped.
        If e.KeyChar = "." AndAlso InStr(sender.Text, ".") = 0 Then Exit Sub
        e.Handled = True
    End Sub

    Private Sub txtStatePerc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStatePerc.TextChanged, txtStateFixed.TextChanged, txtFedFixed.TextChanged, txtFedPerc.TextChanged, txtSSFixed.TextChanged, txtSSPerc.TextChanged, txtMediFixed.TextChanged, txtMediPerc.TextChanged
        ' A warning no longer fits once the entry changes.
        If ToolTip1.Tag = sender.Name Then ToolTip1.Hide(sender)
    End Sub

    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' A warning for a box on another tab would float over this one.
        If ToolTip1.Tag <> "" AndAlso Not TabControl1.SelectedTab.Controls.ContainsKey(ToolTip1.Tag) Then
            ToolTip1.Hide(Box(ToolTip1.Tag))
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel saves nothing, so any change on the form is dropped.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every box is checked, since a tab never opened raises no Validating. The first refused
    ''' entry is shown on its tab and nothing is saved.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The pages are scanned in order, so the warning shown is the first refused box on the
            ' earliest tab.
            For Each Page As TabPage In TabControl1.TabPages
                For Each ctrl As Control In Page.Controls
                    If TypeOf ctrl Is TextBox AndAlso EntryProblem(ctrl) <> "" Then
                        TabControl1.SelectedTab = Page
                        ctrl.Focus()
                        ' The handler is called directly so the warning appears, and its Cancel
                        ' flag is ignored.
                        txtValidating(ctrl, New System.ComponentModel.CancelEventArgs)
                        Exit Sub
                    End If
                Next
            Next

            ' All settings are assigned before one Save. Save raises SettingsSaving, where each
            ' user setting is reassigned before it is written.
            With My.Settings
                .FedCalculation = CalcOf("Fed")
                .StateCalculation = CalcOf("State")
                .SSCalculation = CalcOf("SS")
                .MediCalculation = CalcOf("Medi")
                .DD1Calc = CalcOf("D1")
                .DD2Calc = CalcOf("D2")
                .DD3Calc = CalcOf("D3")
                .DD4Calc = CalcOf("D4")
                .PD1Calc = CalcOf("P1")
                .PD2Calc = CalcOf("P2")
                .PD3Calc = CalcOf("P3")
                .PD4Calc = CalcOf("P4")
                .DD1Title = Trim(txtD1Title.Text)
                .DD2Title = Trim(txtD2Title.Text)
                .DD3Title = Trim(txtD3Title.Text)
                .DD4Title = Trim(txtD4Title.Text)
                .PD1Title = Trim(txtP1Title.Text)
                .PD2Title = Trim(txtP2Title.Text)
                .PD3Title = Trim(txtP3Title.Text)
                .PD4Title = Trim(txtP4Title.Text)
                .PD1FedTaxable = chkP1FedTaxable.Checked
                .PD1StateTaxable = chkP1StateTaxable.Checked
                .PD1SSMedTaxable = chkP1SSMedTaxable.Checked
                .PD2FedTaxable = chkP2FedTaxable.Checked
                .PD2StateTaxable = chkP2StateTaxable.Checked
                .PD2SSMedTaxable = chkP2SSMedTaxable.Checked
                .PD3FedTaxable = chkP3FedTaxable.Checked
                .PD3StateTaxable = chkP3StateTaxable.Checked
                .PD3SSMedTaxable = chkP3SSMedTaxable.Checked
                .PD4FedTaxable = chkP4FedTaxable.Checked
                .PD4StateTaxable = chkP4StateTaxable.Checked
                .PD4SSMedTaxable = chkP4SSMedTaxable.Checked
                .Save()
            End With
            ' OK is returned only after the settings are saved; a failure goes to the Catch and
            ' the form stays open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ReportError("formOverrides Save line: " & Erl() & " ", ex)
        End Try
    End Sub

End Class
