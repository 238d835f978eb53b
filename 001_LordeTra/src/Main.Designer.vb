<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SSNLabel As System.Windows.Forms.Label
        Dim MILabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim HomePhoneLabel As System.Windows.Forms.Label
        Dim CellPhoneLabel As System.Windows.Forms.Label
        Dim HireDateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim AllowancesLabel As System.Windows.Forms.Label
        Dim FilingStatusLabel As System.Windows.Forms.Label
        Dim PayPeriodLabel As System.Windows.Forms.Label
        Dim PayTypeLabel As System.Windows.Forms.Label
        Dim RateLabel As System.Windows.Forms.Label
        Dim AEICLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim DOBLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LordeTraDataSet = New LordeTra.LordeTraDataSet
        Me.PanelEmplDetail = New System.Windows.Forms.Panel
        Me.DOBDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TerminationDateLabel = New System.Windows.Forms.Label
        Me.AllowancesTextBox = New System.Windows.Forms.TextBox
        Me.RateTextBox = New System.Windows.Forms.TextBox
        Me.CellPhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.HomePhoneTextBox = New System.Windows.Forms.MaskedTextBox
        Me.OvertimeRateLabel = New System.Windows.Forms.Label
        Me.lblBoth = New System.Windows.Forms.Label
        Me.cboPaytype = New System.Windows.Forms.ComboBox
        Me.cboPayperiod = New System.Windows.Forms.ComboBox
        Me.cboFilingStatus = New System.Windows.Forms.ComboBox
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.SSNTextBox = New System.Windows.Forms.MaskedTextBox
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox
        Me.MITextBox = New System.Windows.Forms.TextBox
        Me.LastNameTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.OvertimeRateTextBox = New System.Windows.Forms.TextBox
        Me.AEICCheckBox = New System.Windows.Forms.CheckBox
        Me.BothSpousesFilingCertCheckBox = New System.Windows.Forms.CheckBox
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.EmployeesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCancel = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteEmployee = New System.Windows.Forms.ToolStripButton
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.WagesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.WagesTableAdapter
        Me.EmployeesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.wbrowser = New System.Windows.Forms.WebBrowser
        Me.WagesDataGridView = New System.Windows.Forms.DataGridView
        Me.Gross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.EmployeesDataGridView = New System.Windows.Forms.DataGridView
        Me.FormattedNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        SSNLabel = New System.Windows.Forms.Label
        FirstNameLabel = New System.Windows.Forms.Label
        MILabel = New System.Windows.Forms.Label
        LastNameLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        ZipLabel = New System.Windows.Forms.Label
        HomePhoneLabel = New System.Windows.Forms.Label
        CellPhoneLabel = New System.Windows.Forms.Label
        HireDateLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        AllowancesLabel = New System.Windows.Forms.Label
        FilingStatusLabel = New System.Windows.Forms.Label
        PayPeriodLabel = New System.Windows.Forms.Label
        PayTypeLabel = New System.Windows.Forms.Label
        RateLabel = New System.Windows.Forms.Label
        AEICLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        DOBLabel = New System.Windows.Forms.Label
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEmplDetail.SuspendLayout()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmployeesBindingNavigator.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSNLabel
        '
        SSNLabel.AutoSize = True
        SSNLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SSNLabel.ForeColor = System.Drawing.Color.SteelBlue
        SSNLabel.Location = New System.Drawing.Point(59, 30)
        SSNLabel.Name = "SSNLabel"
        SSNLabel.Size = New System.Drawing.Size(35, 15)
        SSNLabel.TabIndex = 2
        SSNLabel.Text = "SSN:"
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FirstNameLabel.ForeColor = System.Drawing.Color.SteelBlue
        FirstNameLabel.Location = New System.Drawing.Point(23, 56)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.Size = New System.Drawing.Size(71, 15)
        FirstNameLabel.TabIndex = 4
        FirstNameLabel.Text = "First Name:"
        '
        'MILabel
        '
        MILabel.AutoSize = True
        MILabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MILabel.ForeColor = System.Drawing.Color.SteelBlue
        MILabel.Location = New System.Drawing.Point(268, 55)
        MILabel.Name = "MILabel"
        MILabel.Size = New System.Drawing.Size(22, 15)
        MILabel.TabIndex = 6
        MILabel.Text = "MI:"
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LastNameLabel.ForeColor = System.Drawing.Color.SteelBlue
        LastNameLabel.Location = New System.Drawing.Point(23, 84)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.Size = New System.Drawing.Size(71, 15)
        LastNameLabel.TabIndex = 8
        LastNameLabel.Text = "Last Name:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AddressLabel.ForeColor = System.Drawing.Color.SteelBlue
        AddressLabel.Location = New System.Drawing.Point(38, 113)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(56, 15)
        AddressLabel.TabIndex = 12
        AddressLabel.Text = "Address:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CityLabel.ForeColor = System.Drawing.Color.SteelBlue
        CityLabel.Location = New System.Drawing.Point(64, 139)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(30, 15)
        CityLabel.TabIndex = 14
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StateLabel.ForeColor = System.Drawing.Color.SteelBlue
        StateLabel.Location = New System.Drawing.Point(56, 165)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(38, 15)
        StateLabel.TabIndex = 16
        StateLabel.Text = "State:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZipLabel.ForeColor = System.Drawing.Color.SteelBlue
        ZipLabel.Location = New System.Drawing.Point(131, 165)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(27, 15)
        ZipLabel.TabIndex = 18
        ZipLabel.Text = "Zip:"
        '
        'HomePhoneLabel
        '
        HomePhoneLabel.AutoSize = True
        HomePhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HomePhoneLabel.ForeColor = System.Drawing.Color.SteelBlue
        HomePhoneLabel.Location = New System.Drawing.Point(11, 224)
        HomePhoneLabel.Name = "HomePhoneLabel"
        HomePhoneLabel.Size = New System.Drawing.Size(83, 15)
        HomePhoneLabel.TabIndex = 20
        HomePhoneLabel.Text = "Home Phone:"
        '
        'CellPhoneLabel
        '
        CellPhoneLabel.AutoSize = True
        CellPhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellPhoneLabel.ForeColor = System.Drawing.Color.SteelBlue
        CellPhoneLabel.Location = New System.Drawing.Point(220, 224)
        CellPhoneLabel.Name = "CellPhoneLabel"
        CellPhoneLabel.Size = New System.Drawing.Size(71, 15)
        CellPhoneLabel.TabIndex = 22
        CellPhoneLabel.Text = "Cell Phone:"
        '
        'HireDateLabel
        '
        HireDateLabel.AutoSize = True
        HireDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HireDateLabel.ForeColor = System.Drawing.Color.SteelBlue
        HireDateLabel.Location = New System.Drawing.Point(229, 257)
        HireDateLabel.Name = "HireDateLabel"
        HireDateLabel.Size = New System.Drawing.Size(62, 15)
        HireDateLabel.TabIndex = 24
        HireDateLabel.Text = "Hire Date:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        StatusLabel.Location = New System.Drawing.Point(49, 256)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(45, 15)
        StatusLabel.TabIndex = 28
        StatusLabel.Text = "Status:"
        '
        'AllowancesLabel
        '
        AllowancesLabel.AutoSize = True
        AllowancesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AllowancesLabel.ForeColor = System.Drawing.Color.SteelBlue
        AllowancesLabel.Location = New System.Drawing.Point(21, 288)
        AllowancesLabel.Name = "AllowancesLabel"
        AllowancesLabel.Size = New System.Drawing.Size(73, 15)
        AllowancesLabel.TabIndex = 30
        AllowancesLabel.Text = "Allowances:"
        '
        'FilingStatusLabel
        '
        FilingStatusLabel.AutoSize = True
        FilingStatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FilingStatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        FilingStatusLabel.Location = New System.Drawing.Point(16, 317)
        FilingStatusLabel.Name = "FilingStatusLabel"
        FilingStatusLabel.Size = New System.Drawing.Size(78, 15)
        FilingStatusLabel.TabIndex = 32
        FilingStatusLabel.Text = "Filing Status:"
        '
        'PayPeriodLabel
        '
        PayPeriodLabel.AutoSize = True
        PayPeriodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayPeriodLabel.ForeColor = System.Drawing.Color.SteelBlue
        PayPeriodLabel.Location = New System.Drawing.Point(25, 343)
        PayPeriodLabel.Name = "PayPeriodLabel"
        PayPeriodLabel.Size = New System.Drawing.Size(69, 15)
        PayPeriodLabel.TabIndex = 34
        PayPeriodLabel.Text = "Pay Period:"
        '
        'PayTypeLabel
        '
        PayTypeLabel.AutoSize = True
        PayTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayTypeLabel.ForeColor = System.Drawing.Color.SteelBlue
        PayTypeLabel.Location = New System.Drawing.Point(35, 369)
        PayTypeLabel.Name = "PayTypeLabel"
        PayTypeLabel.Size = New System.Drawing.Size(59, 15)
        PayTypeLabel.TabIndex = 36
        PayTypeLabel.Text = "Pay Type:"
        '
        'RateLabel
        '
        RateLabel.AutoSize = True
        RateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RateLabel.ForeColor = System.Drawing.Color.SteelBlue
        RateLabel.Location = New System.Drawing.Point(58, 398)
        RateLabel.Name = "RateLabel"
        RateLabel.Size = New System.Drawing.Size(36, 15)
        RateLabel.TabIndex = 38
        RateLabel.Text = "Rate:"
        '
        'AEICLabel
        '
        AEICLabel.AutoSize = True
        AEICLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AEICLabel.ForeColor = System.Drawing.Color.SteelBlue
        AEICLabel.Location = New System.Drawing.Point(210, 398)
        AEICLabel.Name = "AEICLabel"
        AEICLabel.Size = New System.Drawing.Size(34, 15)
        AEICLabel.TabIndex = 42
        AEICLabel.Text = "AEIC"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.ForeColor = System.Drawing.Color.SteelBlue
        NotesLabel.Location = New System.Drawing.Point(48, 454)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(43, 15)
        NotesLabel.TabIndex = 46
        NotesLabel.Text = "Notes:"
        '
        'DOBLabel
        '
        DOBLabel.AutoSize = True
        DOBLabel.Location = New System.Drawing.Point(56, 195)
        DOBLabel.Name = "DOBLabel"
        DOBLabel.Size = New System.Drawing.Size(36, 15)
        DOBLabel.TabIndex = 64
        DOBLabel.Text = "DOB:"
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.LordeTraDataSet
        Me.EmployeesBindingSource.Filter = "Status='Active'"
        '
        'LordeTraDataSet
        '
        Me.LordeTraDataSet.DataSetName = "LordeTraDataSet"
        Me.LordeTraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelEmplDetail
        '
        Me.PanelEmplDetail.AutoScroll = True
        Me.PanelEmplDetail.BackColor = System.Drawing.Color.White
        Me.PanelEmplDetail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEmplDetail.Controls.Add(DOBLabel)
        Me.PanelEmplDetail.Controls.Add(Me.DOBDateTimePicker)
        Me.PanelEmplDetail.Controls.Add(Me.TerminationDateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.AllowancesTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.RateTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.CellPhoneTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.HomePhoneTextBox)
        Me.PanelEmplDetail.Controls.Add(Me.OvertimeRateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.lblBoth)
        Me.PanelEmplDetail.Controls.Add(Me.cboPaytype)
        Me.PanelEmplDetail.Controls.Add(Me.cboPayperiod)
        Me.PanelEmplDetail.Controls.Add(Me.cboFilingStatus)
        Me.PanelEmplDetail.Controls.Add(Me.DateTimePickerEnd)
        Me.PanelEmplDetail.Controls.Add(Me.DateTimePickerStart)
        Me.PanelEmplDetail.Controls.Add(Me.cboStatus)
        Me.PanelEmplDetail.Controls.Add(Me.SSNTextBox)
        Me.PanelEmplDetail.Controls.Add(SSNLabel)
        Me.PanelEmplDetail.Controls.Add(FirstNameLabel)
        Me.PanelEmplDetail.Controls.Add(Me.FirstNameTextBox)
        Me.PanelEmplDetail.Controls.Add(MILabel)
        Me.PanelEmplDetail.Controls.Add(Me.MITextBox)
        Me.PanelEmplDetail.Controls.Add(LastNameLabel)
        Me.PanelEmplDetail.Controls.Add(Me.LastNameTextBox)
        Me.PanelEmplDetail.Controls.Add(AddressLabel)
        Me.PanelEmplDetail.Controls.Add(Me.AddressTextBox)
        Me.PanelEmplDetail.Controls.Add(CityLabel)
        Me.PanelEmplDetail.Controls.Add(Me.CityTextBox)
        Me.PanelEmplDetail.Controls.Add(StateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.StateTextBox)
        Me.PanelEmplDetail.Controls.Add(ZipLabel)
        Me.PanelEmplDetail.Controls.Add(Me.ZipTextBox)
        Me.PanelEmplDetail.Controls.Add(HomePhoneLabel)
        Me.PanelEmplDetail.Controls.Add(CellPhoneLabel)
        Me.PanelEmplDetail.Controls.Add(HireDateLabel)
        Me.PanelEmplDetail.Controls.Add(StatusLabel)
        Me.PanelEmplDetail.Controls.Add(AllowancesLabel)
        Me.PanelEmplDetail.Controls.Add(FilingStatusLabel)
        Me.PanelEmplDetail.Controls.Add(PayPeriodLabel)
        Me.PanelEmplDetail.Controls.Add(PayTypeLabel)
        Me.PanelEmplDetail.Controls.Add(RateLabel)
        Me.PanelEmplDetail.Controls.Add(Me.OvertimeRateTextBox)
        Me.PanelEmplDetail.Controls.Add(AEICLabel)
        Me.PanelEmplDetail.Controls.Add(Me.AEICCheckBox)
        Me.PanelEmplDetail.Controls.Add(Me.BothSpousesFilingCertCheckBox)
        Me.PanelEmplDetail.Controls.Add(NotesLabel)
        Me.PanelEmplDetail.Controls.Add(Me.NotesTextBox)
        Me.PanelEmplDetail.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEmplDetail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEmplDetail.ForeColor = System.Drawing.Color.SteelBlue
        Me.PanelEmplDetail.Location = New System.Drawing.Point(447, 0)
        Me.PanelEmplDetail.Name = "PanelEmplDetail"
        Me.PanelEmplDetail.Size = New System.Drawing.Size(434, 610)
        Me.PanelEmplDetail.TabIndex = 4
        '
        'DOBDateTimePicker
        '
        Me.DOBDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EmployeesBindingSource, "DOB", True))
        Me.DOBDateTimePicker.Enabled = False
        Me.DOBDateTimePicker.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOBDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DOBDateTimePicker.Location = New System.Drawing.Point(98, 191)
        Me.DOBDateTimePicker.Name = "DOBDateTimePicker"
        Me.DOBDateTimePicker.Size = New System.Drawing.Size(96, 22)
        Me.DOBDateTimePicker.TabIndex = 8
        '
        'TerminationDateLabel
        '
        Me.TerminationDateLabel.AutoSize = True
        Me.TerminationDateLabel.Location = New System.Drawing.Point(186, 288)
        Me.TerminationDateLabel.Name = "TerminationDateLabel"
        Me.TerminationDateLabel.Size = New System.Drawing.Size(105, 15)
        Me.TerminationDateLabel.TabIndex = 64
        Me.TerminationDateLabel.Text = "Termination Date:"
        '
        'AllowancesTextBox
        '
        Me.AllowancesTextBox.BackColor = System.Drawing.Color.White
        Me.AllowancesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Allowances", True))
        Me.AllowancesTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllowancesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AllowancesTextBox.Location = New System.Drawing.Point(98, 285)
        Me.AllowancesTextBox.MaxLength = 2
        Me.AllowancesTextBox.Name = "AllowancesTextBox"
        Me.AllowancesTextBox.ReadOnly = True
        Me.AllowancesTextBox.Size = New System.Drawing.Size(38, 22)
        Me.AllowancesTextBox.TabIndex = 14
        '
        'RateTextBox
        '
        Me.RateTextBox.BackColor = System.Drawing.Color.White
        Me.RateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Rate", True))
        Me.RateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.RateTextBox.Location = New System.Drawing.Point(98, 396)
        Me.RateTextBox.Name = "RateTextBox"
        Me.RateTextBox.ReadOnly = True
        Me.RateTextBox.Size = New System.Drawing.Size(78, 22)
        Me.RateTextBox.TabIndex = 18
        '
        'CellPhoneTextBox
        '
        Me.CellPhoneTextBox.BackColor = System.Drawing.Color.White
        Me.CellPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "CellPhone", True))
        Me.CellPhoneTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CellPhoneTextBox.Location = New System.Drawing.Point(295, 221)
        Me.CellPhoneTextBox.Mask = "(999) 000-0000"
        Me.CellPhoneTextBox.Name = "CellPhoneTextBox"
        Me.CellPhoneTextBox.Size = New System.Drawing.Size(98, 22)
        Me.CellPhoneTextBox.TabIndex = 10
        '
        'HomePhoneTextBox
        '
        Me.HomePhoneTextBox.BackColor = System.Drawing.Color.White
        Me.HomePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "HomePhone", True))
        Me.HomePhoneTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.HomePhoneTextBox.Location = New System.Drawing.Point(98, 221)
        Me.HomePhoneTextBox.Mask = "(999) 000-0000"
        Me.HomePhoneTextBox.Name = "HomePhoneTextBox"
        Me.HomePhoneTextBox.Size = New System.Drawing.Size(98, 22)
        Me.HomePhoneTextBox.TabIndex = 9
        '
        'OvertimeRateLabel
        '
        Me.OvertimeRateLabel.AutoSize = True
        Me.OvertimeRateLabel.Location = New System.Drawing.Point(4, 425)
        Me.OvertimeRateLabel.Name = "OvertimeRateLabel"
        Me.OvertimeRateLabel.Size = New System.Drawing.Size(88, 15)
        Me.OvertimeRateLabel.TabIndex = 59
        Me.OvertimeRateLabel.Text = "Overtime Rate:"
        '
        'lblBoth
        '
        Me.lblBoth.AutoSize = True
        Me.lblBoth.Location = New System.Drawing.Point(268, 398)
        Me.lblBoth.Name = "lblBoth"
        Me.lblBoth.Size = New System.Drawing.Size(118, 15)
        Me.lblBoth.TabIndex = 58
        Me.lblBoth.Text = "Both Spouses Filing"
        '
        'cboPaytype
        '
        Me.cboPaytype.BackColor = System.Drawing.Color.White
        Me.cboPaytype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboPaytype.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "PayType", True))
        Me.cboPaytype.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "PayType", True))
        Me.cboPaytype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaytype.Enabled = False
        Me.cboPaytype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaytype.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboPaytype.FormattingEnabled = True
        Me.cboPaytype.Items.AddRange(New Object() {"Hourly", "Salaried"})
        Me.cboPaytype.Location = New System.Drawing.Point(98, 367)
        Me.cboPaytype.Name = "cboPaytype"
        Me.cboPaytype.Size = New System.Drawing.Size(155, 24)
        Me.cboPaytype.TabIndex = 17
        Me.cboPaytype.Tag = ""
        '
        'cboPayperiod
        '
        Me.cboPayperiod.BackColor = System.Drawing.Color.White
        Me.cboPayperiod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboPayperiod.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "PayPeriod", True))
        Me.cboPayperiod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "PayPeriod", True))
        Me.cboPayperiod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayperiod.Enabled = False
        Me.cboPayperiod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPayperiod.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboPayperiod.FormattingEnabled = True
        Me.cboPayperiod.Items.AddRange(New Object() {"Daily", "Weekly", "Biweekly", "Semimonthly", "Monthly"})
        Me.cboPayperiod.Location = New System.Drawing.Point(98, 339)
        Me.cboPayperiod.Name = "cboPayperiod"
        Me.cboPayperiod.Size = New System.Drawing.Size(155, 24)
        Me.cboPayperiod.TabIndex = 16
        Me.cboPayperiod.Tag = ""
        '
        'cboFilingStatus
        '
        Me.cboFilingStatus.BackColor = System.Drawing.Color.White
        Me.cboFilingStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboFilingStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FilingStatus", True))
        Me.cboFilingStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "FilingStatus", True))
        Me.cboFilingStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilingStatus.Enabled = False
        Me.cboFilingStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilingStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboFilingStatus.FormattingEnabled = True
        Me.cboFilingStatus.Items.AddRange(New Object() {"Single", "Married", "Married Filing Jointly"})
        Me.cboFilingStatus.Location = New System.Drawing.Point(98, 311)
        Me.cboFilingStatus.Name = "cboFilingStatus"
        Me.cboFilingStatus.Size = New System.Drawing.Size(155, 24)
        Me.cboFilingStatus.TabIndex = 15
        Me.cboFilingStatus.Tag = ""
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerEnd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "TerminationDate", True))
        Me.DateTimePickerEnd.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EmployeesBindingSource, "TerminationDate", True))
        Me.DateTimePickerEnd.Enabled = False
        Me.DateTimePickerEnd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEnd.Location = New System.Drawing.Point(295, 284)
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        Me.DateTimePickerEnd.Size = New System.Drawing.Size(96, 22)
        Me.DateTimePickerEnd.TabIndex = 13
        Me.DateTimePickerEnd.Visible = False
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerStart.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "HireDate", True))
        Me.DateTimePickerStart.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EmployeesBindingSource, "HireDate", True))
        Me.DateTimePickerStart.Enabled = False
        Me.DateTimePickerStart.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerStart.Location = New System.Drawing.Point(295, 253)
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        Me.DateTimePickerStart.Size = New System.Drawing.Size(96, 22)
        Me.DateTimePickerStart.TabIndex = 12
        '
        'cboStatus
        '
        Me.cboStatus.BackColor = System.Drawing.Color.White
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Status", True))
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.EmployeesBindingSource, "Status", True))
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Enabled = False
        Me.cboStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"Active", "Resigned", "Laid Off", "Terminated"})
        Me.cboStatus.Location = New System.Drawing.Point(98, 253)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(114, 24)
        Me.cboStatus.TabIndex = 11
        '
        'SSNTextBox
        '
        Me.SSNTextBox.BackColor = System.Drawing.Color.White
        Me.SSNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "SSN", True))
        Me.SSNTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSNTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.SSNTextBox.Location = New System.Drawing.Point(98, 28)
        Me.SSNTextBox.Mask = "000-00-0000"
        Me.SSNTextBox.Name = "SSNTextBox"
        Me.SSNTextBox.ReadOnly = True
        Me.SSNTextBox.Size = New System.Drawing.Size(86, 22)
        Me.SSNTextBox.TabIndex = 0
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.BackColor = System.Drawing.Color.White
        Me.FirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FirstName", True))
        Me.FirstNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.FirstNameTextBox.Location = New System.Drawing.Point(98, 53)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(162, 22)
        Me.FirstNameTextBox.TabIndex = 1
        '
        'MITextBox
        '
        Me.MITextBox.BackColor = System.Drawing.Color.White
        Me.MITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "MI", True))
        Me.MITextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MITextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MITextBox.Location = New System.Drawing.Point(294, 52)
        Me.MITextBox.MaxLength = 1
        Me.MITextBox.Name = "MITextBox"
        Me.MITextBox.Size = New System.Drawing.Size(20, 22)
        Me.MITextBox.TabIndex = 2
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.BackColor = System.Drawing.Color.White
        Me.LastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "LastName", True))
        Me.LastNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LastNameTextBox.Location = New System.Drawing.Point(98, 81)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.ReadOnly = True
        Me.LastNameTextBox.Size = New System.Drawing.Size(162, 22)
        Me.LastNameTextBox.TabIndex = 3
        '
        'AddressTextBox
        '
        Me.AddressTextBox.BackColor = System.Drawing.Color.White
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Address", True))
        Me.AddressTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddressTextBox.Location = New System.Drawing.Point(98, 110)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(162, 22)
        Me.AddressTextBox.TabIndex = 4
        '
        'CityTextBox
        '
        Me.CityTextBox.BackColor = System.Drawing.Color.White
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "City", True))
        Me.CityTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CityTextBox.Location = New System.Drawing.Point(98, 136)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.ReadOnly = True
        Me.CityTextBox.Size = New System.Drawing.Size(162, 22)
        Me.CityTextBox.TabIndex = 5
        '
        'StateTextBox
        '
        Me.StateTextBox.BackColor = System.Drawing.Color.White
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "State", True))
        Me.StateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.StateTextBox.Location = New System.Drawing.Point(98, 162)
        Me.StateTextBox.MaxLength = 2
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.ReadOnly = True
        Me.StateTextBox.Size = New System.Drawing.Size(26, 22)
        Me.StateTextBox.TabIndex = 6
        '
        'ZipTextBox
        '
        Me.ZipTextBox.BackColor = System.Drawing.Color.White
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Zip", True))
        Me.ZipTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ZipTextBox.Location = New System.Drawing.Point(162, 162)
        Me.ZipTextBox.MaxLength = 10
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.ReadOnly = True
        Me.ZipTextBox.Size = New System.Drawing.Size(92, 22)
        Me.ZipTextBox.TabIndex = 7
        '
        'OvertimeRateTextBox
        '
        Me.OvertimeRateTextBox.BackColor = System.Drawing.Color.White
        Me.OvertimeRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "OvertimeRate", True))
        Me.OvertimeRateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvertimeRateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.OvertimeRateTextBox.Location = New System.Drawing.Point(98, 422)
        Me.OvertimeRateTextBox.Name = "OvertimeRateTextBox"
        Me.OvertimeRateTextBox.ReadOnly = True
        Me.OvertimeRateTextBox.Size = New System.Drawing.Size(78, 22)
        Me.OvertimeRateTextBox.TabIndex = 19
        '
        'AEICCheckBox
        '
        Me.AEICCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmployeesBindingSource, "AEIC", True))
        Me.AEICCheckBox.Enabled = False
        Me.AEICCheckBox.Location = New System.Drawing.Point(194, 395)
        Me.AEICCheckBox.Name = "AEICCheckBox"
        Me.AEICCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.AEICCheckBox.TabIndex = 20
        Me.AEICCheckBox.Text = "18"
        '
        'BothSpousesFilingCertCheckBox
        '
        Me.BothSpousesFilingCertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmployeesBindingSource, "BothSpousesFilingCert", True))
        Me.BothSpousesFilingCertCheckBox.Enabled = False
        Me.BothSpousesFilingCertCheckBox.Location = New System.Drawing.Point(252, 394)
        Me.BothSpousesFilingCertCheckBox.Name = "BothSpousesFilingCertCheckBox"
        Me.BothSpousesFilingCertCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.BothSpousesFilingCertCheckBox.TabIndex = 21
        Me.BothSpousesFilingCertCheckBox.Text = "19"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.BackColor = System.Drawing.Color.GhostWhite
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "Notes", True))
        Me.NotesTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.Location = New System.Drawing.Point(98, 454)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ReadOnly = True
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(326, 122)
        Me.NotesTextBox.TabIndex = 21
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'WagesBindingSource
        '
        Me.WagesBindingSource.DataMember = "Wages"
        Me.WagesBindingSource.DataSource = Me.LordeTraDataSet
        Me.WagesBindingSource.Filter = ""
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 23)
        '
        'EmployeesBindingNavigator
        '
        Me.EmployeesBindingNavigator.AddNewItem = Nothing
        Me.EmployeesBindingNavigator.CountItem = Nothing
        Me.EmployeesBindingNavigator.DeleteItem = Nothing
        Me.EmployeesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator, Me.BindingNavigatorCancel, Me.BindingNavigatorDeleteEmployee, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.HelpToolStripButton})
        Me.EmployeesBindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.EmployeesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EmployeesBindingNavigator.MoveFirstItem = Nothing
        Me.EmployeesBindingNavigator.MoveLastItem = Nothing
        Me.EmployeesBindingNavigator.MoveNextItem = Nothing
        Me.EmployeesBindingNavigator.MovePreviousItem = Nothing
        Me.EmployeesBindingNavigator.Name = "EmployeesBindingNavigator"
        Me.EmployeesBindingNavigator.PositionItem = Nothing
        Me.EmployeesBindingNavigator.Size = New System.Drawing.Size(1014, 23)
        Me.EmployeesBindingNavigator.Stretch = True
        Me.EmployeesBindingNavigator.TabIndex = 6
        Me.EmployeesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCancel
        '
        Me.BindingNavigatorCancel.Image = CType(resources.GetObject("BindingNavigatorCancel.Image"), System.Drawing.Image)
        Me.BindingNavigatorCancel.ImageTransparentColor = System.Drawing.Color.White
        Me.BindingNavigatorCancel.Name = "BindingNavigatorCancel"
        Me.BindingNavigatorCancel.Size = New System.Drawing.Size(59, 20)
        Me.BindingNavigatorCancel.Text = "Cancel"
        Me.BindingNavigatorCancel.Visible = False
        '
        'BindingNavigatorDeleteEmployee
        '
        Me.BindingNavigatorDeleteEmployee.Image = CType(resources.GetObject("BindingNavigatorDeleteEmployee.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteEmployee.Name = "BindingNavigatorDeleteEmployee"
        Me.BindingNavigatorDeleteEmployee.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteEmployee.Size = New System.Drawing.Size(58, 20)
        Me.BindingNavigatorDeleteEmployee.Text = "Delete"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(97, 20)
        Me.NewToolStripButton.Text = "New Employee"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(128, 20)
        Me.OpenToolStripButton.Text = "Modify this Employee"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(51, 20)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(49, 20)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(48, 20)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'WagesTableAdapter
        '
        Me.WagesTableAdapter.ClearBeforeFill = True
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.LightGray
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 23)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer1.Panel1MinSize = 125
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.WagesDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Splitter2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.EmployeesDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelEmplDetail)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer1.Panel2MinSize = 64
        Me.SplitContainer1.Size = New System.Drawing.Size(1014, 610)
        Me.SplitContainer1.SplitterDistance = 125
        Me.SplitContainer1.SplitterWidth = 8
        Me.SplitContainer1.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.wbrowser)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(125, 610)
        Me.Panel1.TabIndex = 10
        '
        'wbrowser
        '
        Me.wbrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrowser.Location = New System.Drawing.Point(0, 0)
        Me.wbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrowser.Name = "wbrowser"
        Me.wbrowser.ScrollBarsEnabled = False
        Me.wbrowser.Size = New System.Drawing.Size(125, 610)
        Me.wbrowser.TabIndex = 10
        '
        'WagesDataGridView
        '
        Me.WagesDataGridView.AllowUserToAddRows = False
        Me.WagesDataGridView.AllowUserToDeleteRows = False
        Me.WagesDataGridView.AllowUserToResizeRows = False
        Me.WagesDataGridView.AutoGenerateColumns = False
        Me.WagesDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SlateBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WagesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.WagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Gross, Me.CheckDateDataGridViewTextBoxColumn, Me.NetDataGridViewTextBoxColumn})
        Me.WagesDataGridView.DataSource = Me.WagesBindingSource
        Me.WagesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WagesDataGridView.GridColor = System.Drawing.Color.LightGray
        Me.WagesDataGridView.Location = New System.Drawing.Point(0, 179)
        Me.WagesDataGridView.Name = "WagesDataGridView"
        Me.WagesDataGridView.ReadOnly = True
        Me.WagesDataGridView.RowHeadersVisible = False
        Me.WagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WagesDataGridView.Size = New System.Drawing.Size(447, 431)
        Me.WagesDataGridView.TabIndex = 8
        '
        'Gross
        '
        Me.Gross.DataPropertyName = "Gross"
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Gross.DefaultCellStyle = DataGridViewCellStyle2
        Me.Gross.HeaderText = "Gross Amt"
        Me.Gross.Name = "Gross"
        Me.Gross.ReadOnly = True
        Me.Gross.Width = 108
        '
        'CheckDateDataGridViewTextBoxColumn
        '
        Me.CheckDateDataGridViewTextBoxColumn.DataPropertyName = "CheckDate"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.CheckDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CheckDateDataGridViewTextBoxColumn.HeaderText = "Check Date"
        Me.CheckDateDataGridViewTextBoxColumn.Name = "CheckDateDataGridViewTextBoxColumn"
        Me.CheckDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CheckDateDataGridViewTextBoxColumn.Width = 93
        '
        'NetDataGridViewTextBoxColumn
        '
        Me.NetDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NetDataGridViewTextBoxColumn.DataPropertyName = "Net"
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.NetDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NetDataGridViewTextBoxColumn.HeaderText = "Check Amt"
        Me.NetDataGridViewTextBoxColumn.Name = "NetDataGridViewTextBoxColumn"
        Me.NetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(0, 169)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(447, 10)
        Me.Splitter2.TabIndex = 6
        Me.Splitter2.TabStop = False
        '
        'EmployeesDataGridView
        '
        Me.EmployeesDataGridView.AllowUserToAddRows = False
        Me.EmployeesDataGridView.AllowUserToDeleteRows = False
        Me.EmployeesDataGridView.AllowUserToResizeRows = False
        Me.EmployeesDataGridView.AutoGenerateColumns = False
        Me.EmployeesDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.EmployeesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EmployeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FormattedNameDataGridViewTextBoxColumn})
        Me.EmployeesDataGridView.DataSource = Me.EmployeesBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EmployeesDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.EmployeesDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.EmployeesDataGridView.GridColor = System.Drawing.Color.LightGray
        Me.EmployeesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.EmployeesDataGridView.Name = "EmployeesDataGridView"
        Me.EmployeesDataGridView.ReadOnly = True
        Me.EmployeesDataGridView.RowHeadersVisible = False
        Me.EmployeesDataGridView.RowTemplate.ReadOnly = True
        Me.EmployeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EmployeesDataGridView.Size = New System.Drawing.Size(447, 169)
        Me.EmployeesDataGridView.TabIndex = 5
        Me.EmployeesDataGridView.Tag = "Current"
        '
        'FormattedNameDataGridViewTextBoxColumn
        '
        Me.FormattedNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FormattedNameDataGridViewTextBoxColumn.DataPropertyName = "FormattedName"
        Me.FormattedNameDataGridViewTextBoxColumn.HeaderText = "Current Employees"
        Me.FormattedNameDataGridViewTextBoxColumn.Name = "FormattedNameDataGridViewTextBoxColumn"
        Me.FormattedNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1014, 633)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.EmployeesBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.Text = "Main"
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEmplDetail.ResumeLayout(False)
        Me.PanelEmplDetail.PerformLayout()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmployeesBindingNavigator.ResumeLayout(False)
        Me.EmployeesBindingNavigator.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelEmplDetail As System.Windows.Forms.Panel
    Friend WithEvents LordeTraDataSet As LordeTra.LordeTraDataSet
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MITextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OvertimeRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AEICCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BothSpousesFilingCertCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSNTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePickerEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboPaytype As System.Windows.Forms.ComboBox
    Friend WithEvents cboPayperiod As System.Windows.Forms.ComboBox
    Friend WithEvents cboFilingStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblBoth As System.Windows.Forms.Label
    Friend WithEvents WagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WagesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.WagesTableAdapter
    Friend WithEvents OvertimeRateLabel As System.Windows.Forms.Label
    Friend WithEvents HomePhoneTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CellPhoneTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents AllowancesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TerminationDateLabel As System.Windows.Forms.Label
    Friend WithEvents DOBDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteEmployee As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmployeesBindingNavigator As System.Windows.Forms.BindingNavigator
    Public WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents EmployeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FormattedNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WagesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Gross As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents wbrowser As System.Windows.Forms.WebBrowser
End Class
