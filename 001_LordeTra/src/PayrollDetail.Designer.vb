<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayrollDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FilingStatusLabel As System.Windows.Forms.Label
        Dim PayPeriodLabel As System.Windows.Forms.Label
        Dim PayTypeLabel As System.Windows.Forms.Label
        Dim RateLabel As System.Windows.Forms.Label
        Dim AllowancesLabel As System.Windows.Forms.Label
        Dim AdditionalAllowancesLabel As System.Windows.Forms.Label
        Dim StateExemptionsLabel As System.Windows.Forms.Label
        Dim DeductionsLabel As System.Windows.Forms.Label
        FilingStatusLabel = New System.Windows.Forms.Label()
        Me.cboFilingStatus = New System.Windows.Forms.ComboBox()
        PayPeriodLabel = New System.Windows.Forms.Label()
        Me.cboPayperiod = New System.Windows.Forms.ComboBox()
        PayTypeLabel = New System.Windows.Forms.Label()
        Me.cboPaytype = New System.Windows.Forms.ComboBox()
        RateLabel = New System.Windows.Forms.Label()
        Me.RateTextBox = New System.Windows.Forms.TextBox()
        Me.OvertimeRateLabel = New System.Windows.Forms.Label()
        Me.OvertimeRateTextBox = New System.Windows.Forms.TextBox()
        AllowancesLabel = New System.Windows.Forms.Label()
        Me.AllowancesTextBox = New System.Windows.Forms.TextBox()
        AdditionalAllowancesLabel = New System.Windows.Forms.Label()
        Me.AdditionalAllowancesTextBox = New System.Windows.Forms.TextBox()
        StateExemptionsLabel = New System.Windows.Forms.Label()
        Me.StateExemptionsTextBox = New System.Windows.Forms.TextBox()
        Me.HeadOfHouseholdCheckBox = New System.Windows.Forms.CheckBox()
        Me.AEICCheckBox = New System.Windows.Forms.CheckBox()
        Me.BothSpousesFilingCertCheckBox = New System.Windows.Forms.CheckBox()
        DeductionsLabel = New System.Windows.Forms.Label()
        Me.D1VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.D1CalcTextBox = New System.Windows.Forms.TextBox()
        Me.P1VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.P1CalcTextBox = New System.Windows.Forms.TextBox()
        Me.D2VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.D2CalcTextBox = New System.Windows.Forms.TextBox()
        Me.P2VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.P2CalcTextBox = New System.Windows.Forms.TextBox()
        Me.D3VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.D3CalcTextBox = New System.Windows.Forms.TextBox()
        Me.P3VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.P3CalcTextBox = New System.Windows.Forms.TextBox()
        Me.D4VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.D4CalcTextBox = New System.Windows.Forms.TextBox()
        Me.P4VisibleCheckBox = New System.Windows.Forms.CheckBox()
        Me.P4CalcTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FilingStatusLabel
        '
        FilingStatusLabel.AutoSize = True
        FilingStatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FilingStatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        FilingStatusLabel.Location = New System.Drawing.Point(20, 18)
        FilingStatusLabel.Name = "FilingStatusLabel"
        FilingStatusLabel.TabIndex = 0
        FilingStatusLabel.Text = "Filing Status:"
        '
        'cboFilingStatus
        '
        Me.cboFilingStatus.BackColor = System.Drawing.Color.White
        Me.cboFilingStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilingStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilingStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboFilingStatus.FormattingEnabled = True
        Me.cboFilingStatus.Items.AddRange(New Object() {"Single", "Married", "Married Filing Jointly"})
        Me.cboFilingStatus.Location = New System.Drawing.Point(110, 15)
        Me.cboFilingStatus.Name = "cboFilingStatus"
        Me.cboFilingStatus.Size = New System.Drawing.Size(160, 24)
        Me.cboFilingStatus.TabIndex = 1
        '
        'PayPeriodLabel
        '
        PayPeriodLabel.AutoSize = True
        PayPeriodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayPeriodLabel.ForeColor = System.Drawing.Color.SteelBlue
        PayPeriodLabel.Location = New System.Drawing.Point(29, 48)
        PayPeriodLabel.Name = "PayPeriodLabel"
        PayPeriodLabel.TabIndex = 2
        PayPeriodLabel.Text = "Pay Period:"
        '
        'cboPayperiod
        '
        Me.cboPayperiod.BackColor = System.Drawing.Color.White
        Me.cboPayperiod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayperiod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPayperiod.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboPayperiod.FormattingEnabled = True
        Me.cboPayperiod.Items.AddRange(New Object() {"Daily", "Weekly", "Biweekly", "Semimonthly", "Monthly"})
        Me.cboPayperiod.Location = New System.Drawing.Point(110, 45)
        Me.cboPayperiod.Name = "cboPayperiod"
        Me.cboPayperiod.Size = New System.Drawing.Size(120, 24)
        Me.cboPayperiod.TabIndex = 3
        '
        'PayTypeLabel
        '
        PayTypeLabel.AutoSize = True
        PayTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayTypeLabel.ForeColor = System.Drawing.Color.SteelBlue
        PayTypeLabel.Location = New System.Drawing.Point(36, 78)
        PayTypeLabel.Name = "PayTypeLabel"
        PayTypeLabel.TabIndex = 4
        PayTypeLabel.Text = "Pay Type:"
        '
        'cboPaytype
        '
        Me.cboPaytype.BackColor = System.Drawing.Color.White
        Me.cboPaytype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaytype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaytype.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboPaytype.FormattingEnabled = True
        Me.cboPaytype.Items.AddRange(New Object() {"Hourly", "Salaried"})
        Me.cboPaytype.Location = New System.Drawing.Point(110, 75)
        Me.cboPaytype.Name = "cboPaytype"
        Me.cboPaytype.Size = New System.Drawing.Size(120, 24)
        Me.cboPaytype.TabIndex = 5
        '
        'RateLabel
        '
        RateLabel.AutoSize = True
        RateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RateLabel.ForeColor = System.Drawing.Color.SteelBlue
        RateLabel.Location = New System.Drawing.Point(58, 108)
        RateLabel.Name = "RateLabel"
        RateLabel.TabIndex = 6
        RateLabel.Text = "Rate:"
        '
        'RateTextBox
        '
        Me.RateTextBox.BackColor = System.Drawing.Color.White
        Me.RateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.RateTextBox.Location = New System.Drawing.Point(110, 105)
        Me.RateTextBox.Name = "RateTextBox"
        Me.RateTextBox.Size = New System.Drawing.Size(90, 22)
        Me.RateTextBox.TabIndex = 7
        '
        'OvertimeRateLabel
        '
        Me.OvertimeRateLabel.AutoSize = True
        Me.OvertimeRateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvertimeRateLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.OvertimeRateLabel.Location = New System.Drawing.Point(220, 108)
        Me.OvertimeRateLabel.Name = "OvertimeRateLabel"
        Me.OvertimeRateLabel.TabIndex = 8
        Me.OvertimeRateLabel.Text = "Overtime Rate:"
        '
        'OvertimeRateTextBox
        '
        Me.OvertimeRateTextBox.BackColor = System.Drawing.Color.White
        Me.OvertimeRateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvertimeRateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.OvertimeRateTextBox.Location = New System.Drawing.Point(310, 105)
        Me.OvertimeRateTextBox.Name = "OvertimeRateTextBox"
        Me.OvertimeRateTextBox.Size = New System.Drawing.Size(90, 22)
        Me.OvertimeRateTextBox.TabIndex = 9
        '
        'AllowancesLabel
        '
        AllowancesLabel.AutoSize = True
        AllowancesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllowancesLabel.ForeColor = System.Drawing.Color.SteelBlue
        AllowancesLabel.Location = New System.Drawing.Point(34, 138)
        AllowancesLabel.Name = "AllowancesLabel"
        AllowancesLabel.TabIndex = 10
        AllowancesLabel.Text = "Allowances:"
        '
        'AllowancesTextBox
        '
        Me.AllowancesTextBox.BackColor = System.Drawing.Color.White
        Me.AllowancesTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowancesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AllowancesTextBox.Location = New System.Drawing.Point(110, 135)
        Me.AllowancesTextBox.MaxLength = 2
        Me.AllowancesTextBox.Name = "AllowancesTextBox"
        Me.AllowancesTextBox.Size = New System.Drawing.Size(38, 22)
        Me.AllowancesTextBox.TabIndex = 11
        '
        'AdditionalAllowancesLabel
        '
        AdditionalAllowancesLabel.AutoSize = True
        AdditionalAllowancesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdditionalAllowancesLabel.ForeColor = System.Drawing.Color.SteelBlue
        AdditionalAllowancesLabel.Location = New System.Drawing.Point(170, 138)
        AdditionalAllowancesLabel.Name = "AdditionalAllowancesLabel"
        AdditionalAllowancesLabel.TabIndex = 12
        AdditionalAllowancesLabel.Text = "Additional Allowances:"
        '
        'AdditionalAllowancesTextBox
        '
        Me.AdditionalAllowancesTextBox.BackColor = System.Drawing.Color.White
        Me.AdditionalAllowancesTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdditionalAllowancesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AdditionalAllowancesTextBox.Location = New System.Drawing.Point(310, 135)
        Me.AdditionalAllowancesTextBox.MaxLength = 2
        Me.AdditionalAllowancesTextBox.Name = "AdditionalAllowancesTextBox"
        Me.AdditionalAllowancesTextBox.Size = New System.Drawing.Size(38, 22)
        Me.AdditionalAllowancesTextBox.TabIndex = 13
        '
        'StateExemptionsLabel
        '
        StateExemptionsLabel.AutoSize = True
        StateExemptionsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StateExemptionsLabel.ForeColor = System.Drawing.Color.SteelBlue
        StateExemptionsLabel.Location = New System.Drawing.Point(4, 168)
        StateExemptionsLabel.Name = "StateExemptionsLabel"
        StateExemptionsLabel.TabIndex = 14
        StateExemptionsLabel.Text = "State Exemptions:"
        '
        'StateExemptionsTextBox
        '
        Me.StateExemptionsTextBox.BackColor = System.Drawing.Color.White
        Me.StateExemptionsTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateExemptionsTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.StateExemptionsTextBox.Location = New System.Drawing.Point(110, 165)
        Me.StateExemptionsTextBox.MaxLength = 2
        Me.StateExemptionsTextBox.Name = "StateExemptionsTextBox"
        Me.StateExemptionsTextBox.Size = New System.Drawing.Size(38, 22)
        Me.StateExemptionsTextBox.TabIndex = 15
        '
        'HeadOfHouseholdCheckBox
        '
        Me.HeadOfHouseholdCheckBox.AutoSize = True
        Me.HeadOfHouseholdCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadOfHouseholdCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.HeadOfHouseholdCheckBox.Location = New System.Drawing.Point(170, 167)
        Me.HeadOfHouseholdCheckBox.Name = "HeadOfHouseholdCheckBox"
        Me.HeadOfHouseholdCheckBox.TabIndex = 16
        Me.HeadOfHouseholdCheckBox.Text = "Head of Household"
        Me.HeadOfHouseholdCheckBox.UseVisualStyleBackColor = True
        '
        'AEICCheckBox
        '
        Me.AEICCheckBox.AutoSize = True
        Me.AEICCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AEICCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.AEICCheckBox.Location = New System.Drawing.Point(110, 197)
        Me.AEICCheckBox.Name = "AEICCheckBox"
        Me.AEICCheckBox.TabIndex = 17
        Me.AEICCheckBox.Text = "AEIC"
        Me.AEICCheckBox.UseVisualStyleBackColor = True
        '
        'BothSpousesFilingCertCheckBox
        '
        Me.BothSpousesFilingCertCheckBox.AutoSize = True
        Me.BothSpousesFilingCertCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BothSpousesFilingCertCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.BothSpousesFilingCertCheckBox.Location = New System.Drawing.Point(170, 197)
        Me.BothSpousesFilingCertCheckBox.Name = "BothSpousesFilingCertCheckBox"
        Me.BothSpousesFilingCertCheckBox.TabIndex = 18
        Me.BothSpousesFilingCertCheckBox.Text = "Both Spouses Filing"
        Me.BothSpousesFilingCertCheckBox.UseVisualStyleBackColor = True
        Me.BothSpousesFilingCertCheckBox.Visible = False
        '
        'DeductionsLabel
        '
        DeductionsLabel.AutoSize = True
        DeductionsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DeductionsLabel.ForeColor = System.Drawing.Color.SteelBlue
        DeductionsLabel.Location = New System.Drawing.Point(20, 232)
        DeductionsLabel.Name = "DeductionsLabel"
        DeductionsLabel.TabIndex = 19
        DeductionsLabel.Text = "Deductions (an amount, or a percent such as 5%):"
        '
        'D1VisibleCheckBox
        '
        Me.D1VisibleCheckBox.AutoSize = True
        Me.D1VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.D1VisibleCheckBox.Location = New System.Drawing.Point(20, 260)
        Me.D1VisibleCheckBox.Name = "D1VisibleCheckBox"
        Me.D1VisibleCheckBox.TabIndex = 20
        Me.D1VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'D1CalcTextBox
        '
        Me.D1CalcTextBox.BackColor = System.Drawing.Color.White
        Me.D1CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.D1CalcTextBox.Location = New System.Drawing.Point(140, 258)
        Me.D1CalcTextBox.Name = "D1CalcTextBox"
        Me.D1CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.D1CalcTextBox.TabIndex = 21
        '
        'P1VisibleCheckBox
        '
        Me.P1VisibleCheckBox.AutoSize = True
        Me.P1VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.P1VisibleCheckBox.Location = New System.Drawing.Point(215, 260)
        Me.P1VisibleCheckBox.Name = "P1VisibleCheckBox"
        Me.P1VisibleCheckBox.TabIndex = 22
        Me.P1VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'P1CalcTextBox
        '
        Me.P1CalcTextBox.BackColor = System.Drawing.Color.White
        Me.P1CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.P1CalcTextBox.Location = New System.Drawing.Point(340, 258)
        Me.P1CalcTextBox.Name = "P1CalcTextBox"
        Me.P1CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.P1CalcTextBox.TabIndex = 23
        '
        'D2VisibleCheckBox
        '
        Me.D2VisibleCheckBox.AutoSize = True
        Me.D2VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.D2VisibleCheckBox.Location = New System.Drawing.Point(20, 290)
        Me.D2VisibleCheckBox.Name = "D2VisibleCheckBox"
        Me.D2VisibleCheckBox.TabIndex = 24
        Me.D2VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'D2CalcTextBox
        '
        Me.D2CalcTextBox.BackColor = System.Drawing.Color.White
        Me.D2CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.D2CalcTextBox.Location = New System.Drawing.Point(140, 288)
        Me.D2CalcTextBox.Name = "D2CalcTextBox"
        Me.D2CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.D2CalcTextBox.TabIndex = 25
        '
        'P2VisibleCheckBox
        '
        Me.P2VisibleCheckBox.AutoSize = True
        Me.P2VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.P2VisibleCheckBox.Location = New System.Drawing.Point(215, 290)
        Me.P2VisibleCheckBox.Name = "P2VisibleCheckBox"
        Me.P2VisibleCheckBox.TabIndex = 26
        Me.P2VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'P2CalcTextBox
        '
        Me.P2CalcTextBox.BackColor = System.Drawing.Color.White
        Me.P2CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.P2CalcTextBox.Location = New System.Drawing.Point(340, 288)
        Me.P2CalcTextBox.Name = "P2CalcTextBox"
        Me.P2CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.P2CalcTextBox.TabIndex = 27
        '
        'D3VisibleCheckBox
        '
        Me.D3VisibleCheckBox.AutoSize = True
        Me.D3VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.D3VisibleCheckBox.Location = New System.Drawing.Point(20, 320)
        Me.D3VisibleCheckBox.Name = "D3VisibleCheckBox"
        Me.D3VisibleCheckBox.TabIndex = 28
        Me.D3VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'D3CalcTextBox
        '
        Me.D3CalcTextBox.BackColor = System.Drawing.Color.White
        Me.D3CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.D3CalcTextBox.Location = New System.Drawing.Point(140, 318)
        Me.D3CalcTextBox.Name = "D3CalcTextBox"
        Me.D3CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.D3CalcTextBox.TabIndex = 29
        '
        'P3VisibleCheckBox
        '
        Me.P3VisibleCheckBox.AutoSize = True
        Me.P3VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.P3VisibleCheckBox.Location = New System.Drawing.Point(215, 320)
        Me.P3VisibleCheckBox.Name = "P3VisibleCheckBox"
        Me.P3VisibleCheckBox.TabIndex = 30
        Me.P3VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'P3CalcTextBox
        '
        Me.P3CalcTextBox.BackColor = System.Drawing.Color.White
        Me.P3CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.P3CalcTextBox.Location = New System.Drawing.Point(340, 318)
        Me.P3CalcTextBox.Name = "P3CalcTextBox"
        Me.P3CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.P3CalcTextBox.TabIndex = 31
        '
        'D4VisibleCheckBox
        '
        Me.D4VisibleCheckBox.AutoSize = True
        Me.D4VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.D4VisibleCheckBox.Location = New System.Drawing.Point(20, 350)
        Me.D4VisibleCheckBox.Name = "D4VisibleCheckBox"
        Me.D4VisibleCheckBox.TabIndex = 32
        Me.D4VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'D4CalcTextBox
        '
        Me.D4CalcTextBox.BackColor = System.Drawing.Color.White
        Me.D4CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D4CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.D4CalcTextBox.Location = New System.Drawing.Point(140, 348)
        Me.D4CalcTextBox.Name = "D4CalcTextBox"
        Me.D4CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.D4CalcTextBox.TabIndex = 33
        '
        'P4VisibleCheckBox
        '
        Me.P4VisibleCheckBox.AutoSize = True
        Me.P4VisibleCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4VisibleCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.P4VisibleCheckBox.Location = New System.Drawing.Point(215, 350)
        Me.P4VisibleCheckBox.Name = "P4VisibleCheckBox"
        Me.P4VisibleCheckBox.TabIndex = 34
        Me.P4VisibleCheckBox.UseVisualStyleBackColor = True
        '
        'P4CalcTextBox
        '
        Me.P4CalcTextBox.BackColor = System.Drawing.Color.White
        Me.P4CalcTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4CalcTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.P4CalcTextBox.Location = New System.Drawing.Point(340, 348)
        Me.P4CalcTextBox.Name = "P4CalcTextBox"
        Me.P4CalcTextBox.Size = New System.Drawing.Size(60, 22)
        Me.P4CalcTextBox.TabIndex = 35
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(254, 392)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 36
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'PayrollDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(414, 430)
        Me.Controls.Add(FilingStatusLabel)
        Me.Controls.Add(Me.cboFilingStatus)
        Me.Controls.Add(PayPeriodLabel)
        Me.Controls.Add(Me.cboPayperiod)
        Me.Controls.Add(PayTypeLabel)
        Me.Controls.Add(Me.cboPaytype)
        Me.Controls.Add(RateLabel)
        Me.Controls.Add(Me.RateTextBox)
        Me.Controls.Add(Me.OvertimeRateLabel)
        Me.Controls.Add(Me.OvertimeRateTextBox)
        Me.Controls.Add(AllowancesLabel)
        Me.Controls.Add(Me.AllowancesTextBox)
        Me.Controls.Add(AdditionalAllowancesLabel)
        Me.Controls.Add(Me.AdditionalAllowancesTextBox)
        Me.Controls.Add(StateExemptionsLabel)
        Me.Controls.Add(Me.StateExemptionsTextBox)
        Me.Controls.Add(Me.HeadOfHouseholdCheckBox)
        Me.Controls.Add(Me.AEICCheckBox)
        Me.Controls.Add(Me.BothSpousesFilingCertCheckBox)
        Me.Controls.Add(DeductionsLabel)
        Me.Controls.Add(Me.D1VisibleCheckBox)
        Me.Controls.Add(Me.D1CalcTextBox)
        Me.Controls.Add(Me.P1VisibleCheckBox)
        Me.Controls.Add(Me.P1CalcTextBox)
        Me.Controls.Add(Me.D2VisibleCheckBox)
        Me.Controls.Add(Me.D2CalcTextBox)
        Me.Controls.Add(Me.P2VisibleCheckBox)
        Me.Controls.Add(Me.P2CalcTextBox)
        Me.Controls.Add(Me.D3VisibleCheckBox)
        Me.Controls.Add(Me.D3CalcTextBox)
        Me.Controls.Add(Me.P3VisibleCheckBox)
        Me.Controls.Add(Me.P3CalcTextBox)
        Me.Controls.Add(Me.D4VisibleCheckBox)
        Me.Controls.Add(Me.D4CalcTextBox)
        Me.Controls.Add(Me.P4VisibleCheckBox)
        Me.Controls.Add(Me.P4CalcTextBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayrollDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Payroll Settings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboFilingStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cboPayperiod As System.Windows.Forms.ComboBox
    Friend WithEvents cboPaytype As System.Windows.Forms.ComboBox
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OvertimeRateLabel As System.Windows.Forms.Label
    Friend WithEvents OvertimeRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AllowancesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdditionalAllowancesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateExemptionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeadOfHouseholdCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AEICCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BothSpousesFilingCertCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents D1VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents D1CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P1VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents P1CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D2VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents D2CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P2VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents P2CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D3VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents D3CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P3VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents P3CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D4VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents D4CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P4VisibleCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents P4CalcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
