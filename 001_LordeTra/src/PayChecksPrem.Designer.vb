Partial Class PayChecksPrem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim PayPeriodEndingLabel As System.Windows.Forms.Label
        Dim CheckDateLabel As System.Windows.Forms.Label
        Dim GrossLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PayChecksPrem))
        Me.lblStateTaxMsg = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblDed1 = New System.Windows.Forms.Label
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LordeTraDataSet = New LordeTra.LordeTraDataSet
        Me.lblDed4 = New System.Windows.Forms.Label
        Me.DD4TextBox = New System.Windows.Forms.TextBox
        Me.WagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DD1TextBox = New System.Windows.Forms.TextBox
        Me.lblDed3 = New System.Windows.Forms.Label
        Me.lblDed2 = New System.Windows.Forms.Label
        Me.DD3TextBox = New System.Windows.Forms.TextBox
        Me.DD2TextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PD2TextBox = New System.Windows.Forms.TextBox
        Me.PD3TextBox = New System.Windows.Forms.TextBox
        Me.lblPDed3 = New System.Windows.Forms.Label
        Me.lblPDed4 = New System.Windows.Forms.Label
        Me.lblPDed1 = New System.Windows.Forms.Label
        Me.lblPDed2 = New System.Windows.Forms.Label
        Me.PD4TextBox = New System.Windows.Forms.TextBox
        Me.PD1TextBox = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.AEICTextBox = New System.Windows.Forms.TextBox
        Me.lblNet = New System.Windows.Forms.Label
        Me.TextBoxCheckNo = New System.Windows.Forms.TextBox
        Me.TextBoxNotes = New System.Windows.Forms.TextBox
        Me.GroupTaxes = New System.Windows.Forms.GroupBox
        Me.FedTextBox = New System.Windows.Forms.TextBox
        Me.SSTextBox = New System.Windows.Forms.TextBox
        Me.MedicareTextBox = New System.Windows.Forms.TextBox
        Me.StateTaxTextBox = New System.Windows.Forms.TextBox
        Me.GroupEarnings = New System.Windows.Forms.GroupBox
        Me.lblOT = New System.Windows.Forms.Label
        Me.lblHours = New System.Windows.Forms.Label
        Me.HoursTextBox = New System.Windows.Forms.TextBox
        Me.GrossTextBox = New System.Windows.Forms.TextBox
        Me.OvertimeHoursTextBox = New System.Windows.Forms.TextBox
        Me.TipsTextBox = New System.Windows.Forms.TextBox
        Me.lblEmplName2 = New System.Windows.Forms.Label
        Me.CheckDatePicker = New System.Windows.Forms.DateTimePicker
        Me.PayPeriodPicker = New System.Windows.Forms.DateTimePicker
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabHistory = New System.Windows.Forms.TabPage
        Me.WagesDataGridView = New System.Windows.Forms.DataGridView
        Me.CheckNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayPeriodEnding = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hours = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OverTimeHours = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipsEarned = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Gross = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PD1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PD2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PD3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PD4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Medicare = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StateTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DD1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DD2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DD3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DD4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AEIC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Net = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabEmployeeTotals = New System.Windows.Forms.TabPage
        Me.GrpTotalsPerMonth = New System.Windows.Forms.GroupBox
        Me.lsvCurEmpMonths = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblYTDMed941 = New System.Windows.Forms.Label
        Me.lblYTDSS941 = New System.Windows.Forms.Label
        Me.lblYTDStateTaxable = New System.Windows.Forms.Label
        Me.lblYTDSSMedTaxable = New System.Windows.Forms.Label
        Me.lblYTDFedTaxable = New System.Windows.Forms.Label
        Me.GridOtherDeductions = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridPreTax = New System.Windows.Forms.DataGridView
        Me.PreTaxItem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreTaxAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblYTDStateTax = New System.Windows.Forms.Label
        Me.lblYTDAEIC = New System.Windows.Forms.Label
        Me.lblYTDNet = New System.Windows.Forms.Label
        Me.lblYTDMedicare = New System.Windows.Forms.Label
        Me.lblYTDSS = New System.Windows.Forms.Label
        Me.lblYTDFed = New System.Windows.Forms.Label
        Me.lblYTDGross = New System.Windows.Forms.Label
        Me.lblYTDOvertimeHours = New System.Windows.Forms.Label
        Me.lblYTDHours = New System.Windows.Forms.Label
        Me.TabCompanyTotals = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lstViewMonths = New System.Windows.Forms.ListView
        Me.MonthNo = New System.Windows.Forms.ColumnHeader
        Me.GrossPay = New System.Windows.Forms.ColumnHeader
        Me.FedTax = New System.Windows.Forms.ColumnHeader
        Me.SSTax = New System.Windows.Forms.ColumnHeader
        Me.Med = New System.Windows.Forms.ColumnHeader
        Me.State = New System.Windows.Forms.ColumnHeader
        Me.AEICAmt = New System.Windows.Forms.ColumnHeader
        Me.NetAmt = New System.Windows.Forms.ColumnHeader
        Me.SS941 = New System.Windows.Forms.ColumnHeader
        Me.Med941 = New System.Windows.Forms.ColumnHeader
        Me.Tax941 = New System.Windows.Forms.ColumnHeader
        Me.Total941 = New System.Windows.Forms.ColumnHeader
        Me.GrpCoTotals = New System.Windows.Forms.GroupBox
        Me.lblCo941Med = New System.Windows.Forms.Label
        Me.lblCo941SS = New System.Windows.Forms.Label
        Me.lblcoNet = New System.Windows.Forms.Label
        Me.lblCoStateTax = New System.Windows.Forms.Label
        Me.lblcoAEIC = New System.Windows.Forms.Label
        Me.lblCoMedicare = New System.Windows.Forms.Label
        Me.lblCoSS = New System.Windows.Forms.Label
        Me.lblCoFed = New System.Windows.Forms.Label
        Me.lblCoGross = New System.Windows.Forms.Label
        Me.lblCoOvertimeHours = New System.Windows.Forms.Label
        Me.lblCoHours = New System.Windows.Forms.Label
        Me.TabAllEmployees = New System.Windows.Forms.TabPage
        Me.ListViewAll = New System.Windows.Forms.ListView
        Me.CheckNumber = New System.Windows.Forms.ColumnHeader
        Me.PeriodEnding = New System.Windows.Forms.ColumnHeader
        Me.CheckPaidDate = New System.Windows.Forms.ColumnHeader
        Me.GrossAmount = New System.Windows.Forms.ColumnHeader
        Me.Tips = New System.Windows.Forms.ColumnHeader
        Me.NetAmount = New System.Windows.Forms.ColumnHeader
        Me.TabSUTA = New System.Windows.Forms.TabPage
        Me.lblSutaCap = New System.Windows.Forms.Label
        Me.lblTaxableWages = New System.Windows.Forms.Label
        Me.lblInExcessOfSutaCap = New System.Windows.Forms.Label
        Me.lblGrossWages = New System.Windows.Forms.Label
        Me.ListViewSummary = New System.Windows.Forms.ListView
        Me.SSN = New System.Windows.Forms.ColumnHeader
        Me.LastName = New System.Windows.Forms.ColumnHeader
        Me.MI = New System.Windows.Forms.ColumnHeader
        Me.FirstName = New System.Windows.Forms.ColumnHeader
        Me.GrossWages = New System.Windows.Forms.ColumnHeader
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.grpCheck = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblTaxableState = New System.Windows.Forms.Label
        Me.lblTaxableSSMed = New System.Windows.Forms.Label
        Me.lblTaxableFed = New System.Windows.Forms.Label
        Me.ToolStripSave = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCalculate = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnReverseCalculator = New System.Windows.Forms.ToolStripButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.WagesToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.btnNew = New System.Windows.Forms.ToolStripButton
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripPrintButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.btnPrintCheck = New System.Windows.Forms.ToolStripMenuItem
        Me.btnPrtRpt = New System.Windows.Forms.ToolStripMenuItem
        Me.btnPrtScr = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDuration = New System.Windows.Forms.ToolStripButton
        Me.btnYear = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.btn941 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.btnPurge = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnClose = New System.Windows.Forms.ToolStripButton
        Me.grpMenu = New System.Windows.Forms.GroupBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.grpButtons = New System.Windows.Forms.GroupBox
        Me.Forms941BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Forms941TableAdapter = New LordeTra.LordeTraDataSetTableAdapters.Forms941TableAdapter
        Me.WagesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.WagesTableAdapter
        Me.EmployeesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
        PayPeriodEndingLabel = New System.Windows.Forms.Label
        CheckDateLabel = New System.Windows.Forms.Label
        GrossLabel = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label38 = New System.Windows.Forms.Label
        Label41 = New System.Windows.Forms.Label
        Label45 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label44 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label39 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupTaxes.SuspendLayout()
        Me.GroupEarnings.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEmployeeTotals.SuspendLayout()
        Me.GrpTotalsPerMonth.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridOtherDeductions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPreTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCompanyTotals.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GrpCoTotals.SuspendLayout()
        Me.TabAllEmployees.SuspendLayout()
        Me.TabSUTA.SuspendLayout()
        Me.grpCheck.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.ToolStripSave.SuspendLayout()
        Me.WagesToolStrip.SuspendLayout()
        Me.grpMenu.SuspendLayout()
        Me.grpButtons.SuspendLayout()
        CType(Me.Forms941BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PayPeriodEndingLabel
        '
        PayPeriodEndingLabel.AutoSize = True
        PayPeriodEndingLabel.BackColor = System.Drawing.Color.Transparent
        PayPeriodEndingLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PayPeriodEndingLabel.ForeColor = System.Drawing.Color.Navy
        PayPeriodEndingLabel.Location = New System.Drawing.Point(386, 11)
        PayPeriodEndingLabel.Name = "PayPeriodEndingLabel"
        PayPeriodEndingLabel.Size = New System.Drawing.Size(86, 14)
        PayPeriodEndingLabel.TabIndex = 0
        PayPeriodEndingLabel.Text = "Period Ending:"
        '
        'CheckDateLabel
        '
        CheckDateLabel.AutoSize = True
        CheckDateLabel.BackColor = System.Drawing.Color.Transparent
        CheckDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckDateLabel.ForeColor = System.Drawing.Color.Navy
        CheckDateLabel.Location = New System.Drawing.Point(560, 11)
        CheckDateLabel.Name = "CheckDateLabel"
        CheckDateLabel.Size = New System.Drawing.Size(72, 14)
        CheckDateLabel.TabIndex = 2
        CheckDateLabel.Text = "Check Date:"
        '
        'GrossLabel
        '
        GrossLabel.AutoSize = True
        GrossLabel.BackColor = System.Drawing.Color.Transparent
        GrossLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GrossLabel.ForeColor = System.Drawing.Color.CornflowerBlue
        GrossLabel.Location = New System.Drawing.Point(22, 62)
        GrossLabel.Name = "GrossLabel"
        GrossLabel.Size = New System.Drawing.Size(44, 14)
        GrossLabel.TabIndex = 4
        GrossLabel.Text = "Gross:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.CornflowerBlue
        Label11.Location = New System.Drawing.Point(10, 61)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(34, 14)
        Label11.TabIndex = 18
        Label11.Text = "Med:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.CornflowerBlue
        Label12.Location = New System.Drawing.Point(20, 39)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(24, 14)
        Label12.TabIndex = 17
        Label12.Text = "SS:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.CornflowerBlue
        Label13.Location = New System.Drawing.Point(14, 17)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(30, 14)
        Label13.TabIndex = 16
        Label13.Text = "Fed:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.ForeColor = System.Drawing.Color.CornflowerBlue
        Label26.Location = New System.Drawing.Point(32, 85)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(34, 14)
        Label26.TabIndex = 27
        Label26.Text = "Tips:"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.Color.Transparent
        Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.CornflowerBlue
        Label38.Location = New System.Drawing.Point(36, 171)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(42, 14)
        Label38.TabIndex = 49
        Label38.Text = "Notes:"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.Transparent
        Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.Navy
        Label41.Location = New System.Drawing.Point(272, 11)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(62, 14)
        Label41.TabIndex = 52
        Label41.Text = "Check No."
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.Transparent
        Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.CornflowerBlue
        Label45.Location = New System.Drawing.Point(6, 83)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(38, 14)
        Label45.TabIndex = 22
        Label45.Text = "State:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.ForeColor = System.Drawing.Color.CornflowerBlue
        Label23.Location = New System.Drawing.Point(1, 24)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(35, 14)
        Label23.TabIndex = 32
        Label23.Text = "AEIC:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.CornflowerBlue
        Label16.Location = New System.Drawing.Point(114, 24)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(28, 14)
        Label16.TabIndex = 27
        Label16.Text = "Net:"
        '
        'Label42
        '
        Label42.BackColor = System.Drawing.Color.Transparent
        Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.Navy
        Label42.Location = New System.Drawing.Point(300, 18)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(35, 14)
        Label42.TabIndex = 37
        Label42.Text = "State:"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.Navy
        Label28.Location = New System.Drawing.Point(300, 37)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(35, 14)
        Label28.TabIndex = 35
        Label28.Text = "AEIC:"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.Navy
        Label22.Location = New System.Drawing.Point(300, 56)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(35, 14)
        Label22.TabIndex = 33
        Label22.Text = "Net:"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.Navy
        Label21.Location = New System.Drawing.Point(166, 56)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(55, 14)
        Label21.TabIndex = 31
        Label21.Text = "Medicare:"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.Navy
        Label20.Location = New System.Drawing.Point(166, 37)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(55, 14)
        Label20.TabIndex = 29
        Label20.Text = "Soc Sec:"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.Navy
        Label18.Location = New System.Drawing.Point(166, 18)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(55, 14)
        Label18.TabIndex = 27
        Label18.Text = "Fed:"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.Navy
        Label19.Location = New System.Drawing.Point(-9, 56)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(98, 14)
        Label19.TabIndex = 25
        Label19.Text = "Gross:"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.Navy
        Label17.Location = New System.Drawing.Point(-9, 37)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(98, 14)
        Label17.TabIndex = 23
        Label17.Text = "Overtime Hours:"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Navy
        Label14.Location = New System.Drawing.Point(-9, 18)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(98, 14)
        Label14.TabIndex = 21
        Label14.Text = "Regular Hours:"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.Navy
        Label44.Location = New System.Drawing.Point(424, 37)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(56, 14)
        Label44.TabIndex = 35
        Label44.Text = "State Tax:"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.Navy
        Label32.Location = New System.Drawing.Point(158, 37)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(39, 14)
        Label32.TabIndex = 33
        Label32.Text = "AEIC:"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.ForeColor = System.Drawing.Color.Navy
        Label25.Location = New System.Drawing.Point(424, 18)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(56, 14)
        Label25.TabIndex = 31
        Label25.Text = "Medicare:"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.Navy
        Label27.Location = New System.Drawing.Point(279, 37)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(53, 14)
        Label27.TabIndex = 29
        Label27.Text = "Soc Sec:"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Navy
        Label29.Location = New System.Drawing.Point(276, 18)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(56, 14)
        Label29.TabIndex = 27
        Label29.Text = "Fed:"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Navy
        Label31.Location = New System.Drawing.Point(155, 16)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(42, 14)
        Label31.TabIndex = 25
        Label31.Text = "Gross:"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Label33.BackColor = System.Drawing.Color.Transparent
        Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.Navy
        Label33.Location = New System.Drawing.Point(13, 37)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(85, 14)
        Label33.TabIndex = 23
        Label33.Text = "Overtime Hours:"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.Navy
        Label35.Location = New System.Drawing.Point(13, 18)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(85, 14)
        Label35.TabIndex = 21
        Label35.Text = "Regular Hours:"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Label39.BackColor = System.Drawing.Color.Transparent
        Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Navy
        Label39.Location = New System.Drawing.Point(518, 76)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(50, 20)
        Label39.TabIndex = 44
        Label39.Text = "Taxable"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.Navy
        Label34.Location = New System.Drawing.Point(450, 50)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(76, 17)
        Label34.TabIndex = 41
        Label34.Text = "In excess of $"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.Navy
        Label36.Location = New System.Drawing.Point(524, 23)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(44, 20)
        Label36.TabIndex = 40
        Label36.Text = "Gross"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.CornflowerBlue
        Label2.Location = New System.Drawing.Point(66, 15)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(30, 14)
        Label2.TabIndex = 32
        Label2.Text = "Fed:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.CornflowerBlue
        Label3.Location = New System.Drawing.Point(58, 47)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(38, 14)
        Label3.TabIndex = 27
        Label3.Text = "State:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.CornflowerBlue
        Label1.Location = New System.Drawing.Point(45, 31)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 14)
        Label1.TabIndex = 33
        Label1.Text = "SS/Med:"
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Navy
        Label4.Location = New System.Drawing.Point(20, 82)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(69, 14)
        Label4.TabIndex = 42
        Label4.Text = "Fed Taxable:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Navy
        Label5.Location = New System.Drawing.Point(1, 101)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(88, 14)
        Label5.TabIndex = 44
        Label5.Text = "SS/Med Taxable:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Navy
        Label6.Location = New System.Drawing.Point(1, 120)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(88, 14)
        Label6.TabIndex = 46
        Label6.Text = "State Taxable:"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(0, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(100, 14)
        Label7.TabIndex = 0
        '
        'Label8
        '
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Navy
        Label8.Location = New System.Drawing.Point(699, 37)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(34, 14)
        Label8.TabIndex = 37
        Label8.Text = "Net:"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Navy
        Label9.Location = New System.Drawing.Point(166, 95)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(55, 14)
        Label9.TabIndex = 50
        Label9.Text = "941 Med:"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Navy
        Label15.Location = New System.Drawing.Point(166, 76)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(55, 14)
        Label15.TabIndex = 48
        Label15.Text = "941 SS:"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Navy
        Label10.Location = New System.Drawing.Point(562, 37)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(56, 14)
        Label10.TabIndex = 41
        Label10.Text = "941 Med:"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.Navy
        Label30.Location = New System.Drawing.Point(562, 18)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(56, 14)
        Label30.TabIndex = 39
        Label30.Text = "941 SS:"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStateTaxMsg
        '
        Me.lblStateTaxMsg.AutoSize = True
        Me.lblStateTaxMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblStateTaxMsg.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblStateTaxMsg.Location = New System.Drawing.Point(494, 174)
        Me.lblStateTaxMsg.Name = "lblStateTaxMsg"
        Me.lblStateTaxMsg.Size = New System.Drawing.Size(0, 13)
        Me.lblStateTaxMsg.TabIndex = 58
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.lblDed1)
        Me.GroupBox5.Controls.Add(Me.lblDed4)
        Me.GroupBox5.Controls.Add(Me.DD4TextBox)
        Me.GroupBox5.Controls.Add(Me.DD1TextBox)
        Me.GroupBox5.Controls.Add(Me.lblDed3)
        Me.GroupBox5.Controls.Add(Me.lblDed2)
        Me.GroupBox5.Controls.Add(Me.DD3TextBox)
        Me.GroupBox5.Controls.Add(Me.DD2TextBox)
        Me.GroupBox5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox5.Location = New System.Drawing.Point(477, 49)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(196, 112)
        Me.GroupBox5.TabIndex = 57
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Other Deductions"
        '
        'lblDed1
        '
        Me.lblDed1.BackColor = System.Drawing.Color.Transparent
        Me.lblDed1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "D1Calc", True))
        Me.lblDed1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDed1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblDed1.Location = New System.Drawing.Point(2, 20)
        Me.lblDed1.Name = "lblDed1"
        Me.lblDed1.Size = New System.Drawing.Size(120, 13)
        Me.lblDed1.TabIndex = 2
        Me.lblDed1.Text = "Label1"
        Me.lblDed1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.LordeTraDataSet
        '
        'LordeTraDataSet
        '
        Me.LordeTraDataSet.DataSetName = "LordeTraDataSet"
        Me.LordeTraDataSet.EnforceConstraints = False
        Me.LordeTraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDed4
        '
        Me.lblDed4.BackColor = System.Drawing.Color.Transparent
        Me.lblDed4.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "D4Calc", True))
        Me.lblDed4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDed4.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblDed4.Location = New System.Drawing.Point(2, 85)
        Me.lblDed4.Name = "lblDed4"
        Me.lblDed4.Size = New System.Drawing.Size(120, 14)
        Me.lblDed4.TabIndex = 5
        Me.lblDed4.Text = "Label1"
        Me.lblDed4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DD4TextBox
        '
        Me.DD4TextBox.BackColor = System.Drawing.Color.White
        Me.DD4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "D4Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DD4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "DD4", True))
        Me.DD4TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.DD4TextBox, "Custom deduction 4 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.DD4TextBox.Location = New System.Drawing.Point(126, 84)
        Me.DD4TextBox.MaxLength = 9
        Me.DD4TextBox.Name = "DD4TextBox"
        Me.HelpProvider.SetShowHelp(Me.DD4TextBox, True)
        Me.DD4TextBox.Size = New System.Drawing.Size(66, 21)
        Me.DD4TextBox.TabIndex = 18
        '
        'WagesBindingSource
        '
        Me.WagesBindingSource.DataMember = "Wages"
        Me.WagesBindingSource.DataSource = Me.LordeTraDataSet
        '
        'DD1TextBox
        '
        Me.DD1TextBox.BackColor = System.Drawing.Color.White
        Me.DD1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "D1Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DD1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "DD1", True))
        Me.DD1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.DD1TextBox, "Custom deduction 1 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.DD1TextBox.Location = New System.Drawing.Point(126, 18)
        Me.DD1TextBox.MaxLength = 9
        Me.DD1TextBox.Name = "DD1TextBox"
        Me.HelpProvider.SetShowHelp(Me.DD1TextBox, True)
        Me.DD1TextBox.Size = New System.Drawing.Size(66, 21)
        Me.DD1TextBox.TabIndex = 15
        '
        'lblDed3
        '
        Me.lblDed3.BackColor = System.Drawing.Color.Transparent
        Me.lblDed3.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "D3Calc", True))
        Me.lblDed3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDed3.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblDed3.Location = New System.Drawing.Point(2, 63)
        Me.lblDed3.Name = "lblDed3"
        Me.lblDed3.Size = New System.Drawing.Size(120, 14)
        Me.lblDed3.TabIndex = 4
        Me.lblDed3.Text = "Label1"
        Me.lblDed3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDed2
        '
        Me.lblDed2.BackColor = System.Drawing.Color.Transparent
        Me.lblDed2.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "D2Calc", True))
        Me.lblDed2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDed2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblDed2.Location = New System.Drawing.Point(2, 41)
        Me.lblDed2.Name = "lblDed2"
        Me.lblDed2.Size = New System.Drawing.Size(120, 14)
        Me.lblDed2.TabIndex = 3
        Me.lblDed2.Text = "Label1"
        Me.lblDed2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DD3TextBox
        '
        Me.DD3TextBox.BackColor = System.Drawing.Color.White
        Me.DD3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "D3Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DD3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "DD3", True))
        Me.DD3TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.DD3TextBox, "Custom deduction 3 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.DD3TextBox.Location = New System.Drawing.Point(126, 62)
        Me.DD3TextBox.MaxLength = 9
        Me.DD3TextBox.Name = "DD3TextBox"
        Me.HelpProvider.SetShowHelp(Me.DD3TextBox, True)
        Me.DD3TextBox.Size = New System.Drawing.Size(66, 21)
        Me.DD3TextBox.TabIndex = 17
        '
        'DD2TextBox
        '
        Me.DD2TextBox.BackColor = System.Drawing.Color.White
        Me.DD2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "D2Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DD2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "DD2", True))
        Me.DD2TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.DD2TextBox, "Custom deduction 2 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.DD2TextBox.Location = New System.Drawing.Point(126, 40)
        Me.DD2TextBox.MaxLength = 9
        Me.DD2TextBox.Name = "DD2TextBox"
        Me.HelpProvider.SetShowHelp(Me.DD2TextBox, True)
        Me.DD2TextBox.Size = New System.Drawing.Size(66, 21)
        Me.DD2TextBox.TabIndex = 16
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.PD2TextBox)
        Me.GroupBox3.Controls.Add(Me.PD3TextBox)
        Me.GroupBox3.Controls.Add(Me.lblPDed3)
        Me.GroupBox3.Controls.Add(Me.lblPDed4)
        Me.GroupBox3.Controls.Add(Me.lblPDed1)
        Me.GroupBox3.Controls.Add(Me.lblPDed2)
        Me.GroupBox3.Controls.Add(Me.PD4TextBox)
        Me.GroupBox3.Controls.Add(Me.PD1TextBox)
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Location = New System.Drawing.Point(162, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(196, 112)
        Me.GroupBox3.TabIndex = 56
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pre Tax Deductions"
        '
        'PD2TextBox
        '
        Me.PD2TextBox.BackColor = System.Drawing.Color.White
        Me.PD2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "P2Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PD2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "PD2", True))
        Me.PD2TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.PD2TextBox, "Custom deduction 2 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.PD2TextBox.Location = New System.Drawing.Point(126, 40)
        Me.PD2TextBox.MaxLength = 9
        Me.PD2TextBox.Name = "PD2TextBox"
        Me.PD2TextBox.ReadOnly = True
        Me.HelpProvider.SetShowHelp(Me.PD2TextBox, True)
        Me.PD2TextBox.Size = New System.Drawing.Size(66, 21)
        Me.PD2TextBox.TabIndex = 8
        '
        'PD3TextBox
        '
        Me.PD3TextBox.BackColor = System.Drawing.Color.White
        Me.PD3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "P3Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PD3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "PD3", True))
        Me.PD3TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.PD3TextBox, "Custom deduction 3 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.PD3TextBox.Location = New System.Drawing.Point(126, 62)
        Me.PD3TextBox.MaxLength = 9
        Me.PD3TextBox.Name = "PD3TextBox"
        Me.PD3TextBox.ReadOnly = True
        Me.HelpProvider.SetShowHelp(Me.PD3TextBox, True)
        Me.PD3TextBox.Size = New System.Drawing.Size(66, 21)
        Me.PD3TextBox.TabIndex = 9
        '
        'lblPDed3
        '
        Me.lblPDed3.BackColor = System.Drawing.Color.Transparent
        Me.lblPDed3.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "P3Calc", True))
        Me.lblPDed3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDed3.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblPDed3.Location = New System.Drawing.Point(4, 63)
        Me.lblPDed3.Name = "lblPDed3"
        Me.lblPDed3.Size = New System.Drawing.Size(118, 14)
        Me.lblPDed3.TabIndex = 20
        Me.lblPDed3.Text = "Label1"
        Me.lblPDed3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDed4
        '
        Me.lblPDed4.BackColor = System.Drawing.Color.Transparent
        Me.lblPDed4.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "P4Calc", True))
        Me.lblPDed4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDed4.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblPDed4.Location = New System.Drawing.Point(4, 85)
        Me.lblPDed4.Name = "lblPDed4"
        Me.lblPDed4.Size = New System.Drawing.Size(118, 14)
        Me.lblPDed4.TabIndex = 21
        Me.lblPDed4.Text = "Label1"
        Me.lblPDed4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDed1
        '
        Me.lblPDed1.BackColor = System.Drawing.Color.Transparent
        Me.lblPDed1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "P1Calc", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.lblPDed1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDed1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblPDed1.Location = New System.Drawing.Point(4, 20)
        Me.lblPDed1.Name = "lblPDed1"
        Me.lblPDed1.Size = New System.Drawing.Size(118, 13)
        Me.lblPDed1.TabIndex = 18
        Me.lblPDed1.Text = "Label1"
        Me.lblPDed1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPDed2
        '
        Me.lblPDed2.BackColor = System.Drawing.Color.Transparent
        Me.lblPDed2.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "P2Calc", True))
        Me.lblPDed2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDed2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblPDed2.Location = New System.Drawing.Point(4, 41)
        Me.lblPDed2.Name = "lblPDed2"
        Me.lblPDed2.Size = New System.Drawing.Size(118, 14)
        Me.lblPDed2.TabIndex = 19
        Me.lblPDed2.Text = "Label1"
        Me.lblPDed2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PD4TextBox
        '
        Me.PD4TextBox.BackColor = System.Drawing.Color.White
        Me.PD4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "P4Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PD4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "PD4", True))
        Me.PD4TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.PD4TextBox, "Custom deduction 4 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.PD4TextBox.Location = New System.Drawing.Point(126, 84)
        Me.PD4TextBox.MaxLength = 9
        Me.PD4TextBox.Name = "PD4TextBox"
        Me.PD4TextBox.ReadOnly = True
        Me.HelpProvider.SetShowHelp(Me.PD4TextBox, True)
        Me.PD4TextBox.Size = New System.Drawing.Size(66, 21)
        Me.PD4TextBox.TabIndex = 10
        '
        'PD1TextBox
        '
        Me.PD1TextBox.BackColor = System.Drawing.Color.White
        Me.PD1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.EmployeesBindingSource, "P1Visible", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PD1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "PD1", True))
        Me.PD1TextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpProvider.SetHelpKeyword(Me.PD1TextBox, "Custom deduction 1 (calculated if you have setup a percentage amount for this ded" & _
                "uction. You may also enter an amount manually)")
        Me.PD1TextBox.Location = New System.Drawing.Point(126, 18)
        Me.PD1TextBox.MaxLength = 9
        Me.PD1TextBox.Name = "PD1TextBox"
        Me.PD1TextBox.ReadOnly = True
        Me.HelpProvider.SetShowHelp(Me.PD1TextBox, True)
        Me.PD1TextBox.Size = New System.Drawing.Size(66, 21)
        Me.PD1TextBox.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Label23)
        Me.GroupBox4.Controls.Add(Label16)
        Me.GroupBox4.Controls.Add(Me.AEICTextBox)
        Me.GroupBox4.Controls.Add(Me.lblNet)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox4.Location = New System.Drawing.Point(675, 113)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(225, 48)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Net Pay"
        '
        'AEICTextBox
        '
        Me.AEICTextBox.BackColor = System.Drawing.Color.White
        Me.AEICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "AEIC", True))
        Me.AEICTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AEICTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.AEICTextBox, "Advance Income Credit is automatically calculated (you may manually modify this a" & _
                "mount if necessary)")
        Me.AEICTextBox.Location = New System.Drawing.Point(36, 20)
        Me.AEICTextBox.MaxLength = 9
        Me.AEICTextBox.Name = "AEICTextBox"
        Me.HelpProvider.SetShowHelp(Me.AEICTextBox, True)
        Me.AEICTextBox.Size = New System.Drawing.Size(78, 21)
        Me.AEICTextBox.TabIndex = 19
        Me.AEICTextBox.TabStop = False
        '
        'lblNet
        '
        Me.lblNet.BackColor = System.Drawing.Color.White
        Me.lblNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Net", True))
        Me.lblNet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNet.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.lblNet, "This is the Net Pay amount (after all taxes and deductions)")
        Me.lblNet.Location = New System.Drawing.Point(142, 20)
        Me.lblNet.Name = "lblNet"
        Me.HelpProvider.SetShowHelp(Me.lblNet, True)
        Me.lblNet.Size = New System.Drawing.Size(78, 21)
        Me.lblNet.TabIndex = 20
        '
        'TextBoxCheckNo
        '
        Me.TextBoxCheckNo.BackColor = System.Drawing.Color.White
        Me.TextBoxCheckNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "CheckNo", True))
        Me.TextBoxCheckNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpString(Me.TextBoxCheckNo, "Check Number (a required entry)")
        Me.TextBoxCheckNo.Location = New System.Drawing.Point(333, 8)
        Me.TextBoxCheckNo.MaxLength = 25
        Me.TextBoxCheckNo.Name = "TextBoxCheckNo"
        Me.HelpProvider.SetShowHelp(Me.TextBoxCheckNo, True)
        Me.TextBoxCheckNo.Size = New System.Drawing.Size(49, 21)
        Me.TextBoxCheckNo.TabIndex = 0
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.BackColor = System.Drawing.Color.White
        Me.TextBoxNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Notes", True))
        Me.TextBoxNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider.SetHelpNavigator(Me.TextBoxNotes, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider.SetHelpString(Me.TextBoxNotes, "Enter a gross amount. Gross Amount is Calculated from hours worked for hourly empl" & _
                "oyees")
        Me.TextBoxNotes.Location = New System.Drawing.Point(79, 168)
        Me.TextBoxNotes.MaxLength = 50
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.HelpProvider.SetShowHelp(Me.TextBoxNotes, True)
        Me.TextBoxNotes.Size = New System.Drawing.Size(375, 21)
        Me.TextBoxNotes.TabIndex = 51
        '
        'GroupTaxes
        '
        Me.GroupTaxes.BackColor = System.Drawing.Color.Transparent
        Me.GroupTaxes.Controls.Add(Me.FedTextBox)
        Me.GroupTaxes.Controls.Add(Me.SSTextBox)
        Me.GroupTaxes.Controls.Add(Me.MedicareTextBox)
        Me.GroupTaxes.Controls.Add(Me.StateTaxTextBox)
        Me.GroupTaxes.Controls.Add(Label45)
        Me.GroupTaxes.Controls.Add(Label13)
        Me.GroupTaxes.Controls.Add(Label12)
        Me.GroupTaxes.Controls.Add(Label11)
        Me.GroupTaxes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTaxes.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupTaxes.Location = New System.Drawing.Point(360, 50)
        Me.GroupTaxes.Name = "GroupTaxes"
        Me.GroupTaxes.Size = New System.Drawing.Size(114, 112)
        Me.GroupTaxes.TabIndex = 32
        Me.GroupTaxes.TabStop = False
        Me.GroupTaxes.Text = "Taxes"
        '
        'FedTextBox
        '
        Me.FedTextBox.BackColor = System.Drawing.Color.White
        Me.FedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Fed", True))
        Me.FedTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FedTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.FedTextBox, "Federal tax amount (this amount is calculated, you may manually modify this amoun" & _
                "t if necessary)")
        Me.FedTextBox.Location = New System.Drawing.Point(45, 15)
        Me.FedTextBox.MaxLength = 9
        Me.FedTextBox.Name = "FedTextBox"
        Me.HelpProvider.SetShowHelp(Me.FedTextBox, True)
        Me.FedTextBox.Size = New System.Drawing.Size(66, 21)
        Me.FedTextBox.TabIndex = 11
        '
        'SSTextBox
        '
        Me.SSTextBox.BackColor = System.Drawing.Color.White
        Me.SSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "SS", True))
        Me.SSTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SSTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.SSTextBox, "Social Security tax (this amount is calculated, you may manually modify this amou" & _
                "nt if necessary)")
        Me.SSTextBox.Location = New System.Drawing.Point(45, 38)
        Me.SSTextBox.MaxLength = 9
        Me.SSTextBox.Name = "SSTextBox"
        Me.HelpProvider.SetShowHelp(Me.SSTextBox, True)
        Me.SSTextBox.Size = New System.Drawing.Size(66, 21)
        Me.SSTextBox.TabIndex = 12
        '
        'MedicareTextBox
        '
        Me.MedicareTextBox.BackColor = System.Drawing.Color.White
        Me.MedicareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Medicare", True))
        Me.MedicareTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MedicareTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.MedicareTextBox, "Medicare tax (this amount is calculated, you may manually modify this amount if n" & _
                "ecessary)")
        Me.MedicareTextBox.Location = New System.Drawing.Point(45, 61)
        Me.MedicareTextBox.MaxLength = 9
        Me.MedicareTextBox.Name = "MedicareTextBox"
        Me.HelpProvider.SetShowHelp(Me.MedicareTextBox, True)
        Me.MedicareTextBox.Size = New System.Drawing.Size(66, 21)
        Me.MedicareTextBox.TabIndex = 13
        '
        'StateTaxTextBox
        '
        Me.StateTaxTextBox.BackColor = System.Drawing.Color.White
        Me.StateTaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "StateTax", True))
        Me.StateTaxTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StateTaxTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.StateTaxTextBox, "State income tax (this amount is calculated if you have subscribed to the state t" & _
                "ax version, you may manually enter this amount)")
        Me.StateTaxTextBox.Location = New System.Drawing.Point(45, 84)
        Me.StateTaxTextBox.MaxLength = 9
        Me.StateTaxTextBox.Name = "StateTaxTextBox"
        Me.HelpProvider.SetShowHelp(Me.StateTaxTextBox, True)
        Me.StateTaxTextBox.Size = New System.Drawing.Size(66, 21)
        Me.StateTaxTextBox.TabIndex = 14
        '
        'GroupEarnings
        '
        Me.GroupEarnings.BackColor = System.Drawing.Color.Transparent
        Me.GroupEarnings.Controls.Add(Me.lblOT)
        Me.GroupEarnings.Controls.Add(Me.lblHours)
        Me.GroupEarnings.Controls.Add(Me.HoursTextBox)
        Me.GroupEarnings.Controls.Add(Me.GrossTextBox)
        Me.GroupEarnings.Controls.Add(Me.OvertimeHoursTextBox)
        Me.GroupEarnings.Controls.Add(GrossLabel)
        Me.GroupEarnings.Controls.Add(Me.TipsTextBox)
        Me.GroupEarnings.Controls.Add(Label26)
        Me.GroupEarnings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEarnings.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupEarnings.Location = New System.Drawing.Point(5, 50)
        Me.GroupEarnings.Name = "GroupEarnings"
        Me.GroupEarnings.Size = New System.Drawing.Size(155, 112)
        Me.GroupEarnings.TabIndex = 31
        Me.GroupEarnings.TabStop = False
        Me.GroupEarnings.Text = "Earnings"
        '
        'lblOT
        '
        Me.lblOT.BackColor = System.Drawing.Color.Transparent
        Me.lblOT.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "P1Calc", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.lblOT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOT.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblOT.Location = New System.Drawing.Point(4, 40)
        Me.lblOT.Name = "lblOT"
        Me.lblOT.Size = New System.Drawing.Size(62, 13)
        Me.lblOT.TabIndex = 29
        Me.lblOT.Text = "Overtime:"
        Me.lblOT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHours
        '
        Me.lblHours.BackColor = System.Drawing.Color.Transparent
        Me.lblHours.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.EmployeesBindingSource, "P1Calc", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.lblHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblHours.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblHours.Location = New System.Drawing.Point(4, 18)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(62, 13)
        Me.lblHours.TabIndex = 28
        Me.lblHours.Text = "Hours:"
        Me.lblHours.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HoursTextBox
        '
        Me.HoursTextBox.BackColor = System.Drawing.Color.White
        Me.HoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Hours", True))
        Me.HoursTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.HoursTextBox, "Regular hours worked this period , hourly employees only")
        Me.HoursTextBox.Location = New System.Drawing.Point(67, 15)
        Me.HoursTextBox.MaxLength = 7
        Me.HoursTextBox.Name = "HoursTextBox"
        Me.HelpProvider.SetShowHelp(Me.HoursTextBox, True)
        Me.HoursTextBox.Size = New System.Drawing.Size(44, 21)
        Me.HoursTextBox.TabIndex = 3
        '
        'GrossTextBox
        '
        Me.GrossTextBox.BackColor = System.Drawing.Color.White
        Me.GrossTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Gross", True))
        Me.GrossTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpNavigator(Me.GrossTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider.SetHelpString(Me.GrossTextBox, "Gross Amount (before taxes and deductions)")
        Me.GrossTextBox.Location = New System.Drawing.Point(67, 59)
        Me.GrossTextBox.MaxLength = 9
        Me.GrossTextBox.Name = "GrossTextBox"
        Me.HelpProvider.SetShowHelp(Me.GrossTextBox, True)
        Me.GrossTextBox.Size = New System.Drawing.Size(84, 21)
        Me.GrossTextBox.TabIndex = 5
        '
        'OvertimeHoursTextBox
        '
        Me.OvertimeHoursTextBox.AcceptsReturn = True
        Me.OvertimeHoursTextBox.BackColor = System.Drawing.Color.White
        Me.OvertimeHoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "OverTimeHours", True))
        Me.OvertimeHoursTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvertimeHoursTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.OvertimeHoursTextBox, "Overtime hours (overtime rate applies)")
        Me.OvertimeHoursTextBox.Location = New System.Drawing.Point(67, 37)
        Me.OvertimeHoursTextBox.MaxLength = 7
        Me.OvertimeHoursTextBox.Name = "OvertimeHoursTextBox"
        Me.HelpProvider.SetShowHelp(Me.OvertimeHoursTextBox, True)
        Me.OvertimeHoursTextBox.Size = New System.Drawing.Size(44, 21)
        Me.OvertimeHoursTextBox.TabIndex = 4
        '
        'TipsTextBox
        '
        Me.TipsTextBox.BackColor = System.Drawing.Color.White
        Me.TipsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "Tips", True))
        Me.TipsTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipsTextBox.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider.SetHelpString(Me.TipsTextBox, "Tip amount earned and declared by this employee (tips are taxable)")
        Me.TipsTextBox.Location = New System.Drawing.Point(67, 81)
        Me.TipsTextBox.MaxLength = 9
        Me.TipsTextBox.Name = "TipsTextBox"
        Me.HelpProvider.SetShowHelp(Me.TipsTextBox, True)
        Me.TipsTextBox.Size = New System.Drawing.Size(84, 21)
        Me.TipsTextBox.TabIndex = 6
        '
        'lblEmplName2
        '
        Me.lblEmplName2.BackColor = System.Drawing.Color.Transparent
        Me.lblEmplName2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmployeesBindingSource, "FormattedName", True))
        Me.lblEmplName2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmplName2.ForeColor = System.Drawing.Color.Black
        Me.lblEmplName2.Location = New System.Drawing.Point(5, 8)
        Me.lblEmplName2.Name = "lblEmplName2"
        Me.lblEmplName2.Size = New System.Drawing.Size(262, 23)
        Me.lblEmplName2.TabIndex = 24
        Me.lblEmplName2.Text = "Employee Name"
        Me.lblEmplName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckDatePicker
        '
        Me.CheckDatePicker.CalendarForeColor = System.Drawing.Color.Black
        Me.CheckDatePicker.CalendarMonthBackground = System.Drawing.Color.White
        Me.CheckDatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "CheckDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckDatePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WagesBindingSource, "CheckDate", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CheckDatePicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.HelpProvider.SetHelpString(Me.CheckDatePicker, "Pay period end date")
        Me.CheckDatePicker.Location = New System.Drawing.Point(632, 8)
        Me.CheckDatePicker.Name = "CheckDatePicker"
        Me.HelpProvider.SetShowHelp(Me.CheckDatePicker, True)
        Me.CheckDatePicker.Size = New System.Drawing.Size(84, 19)
        Me.CheckDatePicker.TabIndex = 2
        '
        'PayPeriodPicker
        '
        Me.PayPeriodPicker.CalendarForeColor = System.Drawing.Color.Black
        Me.PayPeriodPicker.CalendarMonthBackground = System.Drawing.Color.White
        Me.PayPeriodPicker.CalendarTitleForeColor = System.Drawing.Color.FloralWhite
        Me.PayPeriodPicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "PayPeriodEnding", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PayPeriodPicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WagesBindingSource, "PayPeriodEnding", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PayPeriodPicker.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayPeriodPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.HelpProvider.SetHelpString(Me.PayPeriodPicker, "Pay period start date")
        Me.PayPeriodPicker.Location = New System.Drawing.Point(472, 8)
        Me.PayPeriodPicker.Name = "PayPeriodPicker"
        Me.HelpProvider.SetShowHelp(Me.PayPeriodPicker, True)
        Me.PayPeriodPicker.Size = New System.Drawing.Size(84, 19)
        Me.PayPeriodPicker.TabIndex = 1
        '
        'ToolTip1
        '
        Me.ToolTip1.ForeColor = System.Drawing.Color.Navy
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Please Note"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabHistory)
        Me.TabControl1.Controls.Add(Me.TabEmployeeTotals)
        Me.TabControl1.Controls.Add(Me.TabCompanyTotals)
        Me.TabControl1.Controls.Add(Me.TabAllEmployees)
        Me.TabControl1.Controls.Add(Me.TabSUTA)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider.SetHelpString(Me.TabControl1, "Gross wages information to use with State Unemployment returns")
        Me.TabControl1.Location = New System.Drawing.Point(3, 15)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider.SetShowHelp(Me.TabControl1, True)
        Me.TabControl1.Size = New System.Drawing.Size(1022, 411)
        Me.TabControl1.TabIndex = 26
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Me.WagesDataGridView)
        Me.TabHistory.Location = New System.Drawing.Point(4, 22)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Size = New System.Drawing.Size(1014, 385)
        Me.TabHistory.TabIndex = 2
        Me.TabHistory.Text = "History"
        Me.TabHistory.UseVisualStyleBackColor = True
        '
        'WagesDataGridView
        '
        Me.WagesDataGridView.AllowUserToAddRows = False
        Me.WagesDataGridView.AllowUserToOrderColumns = True
        Me.WagesDataGridView.AllowUserToResizeRows = False
        Me.WagesDataGridView.AutoGenerateColumns = False
        Me.WagesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.WagesDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WagesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.WagesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckNo, Me.PayPeriodEnding, Me.CheckDate, Me.Hours, Me.OverTimeHours, Me.TipsEarned, Me.Gross, Me.PD1, Me.PD2, Me.PD3, Me.PD4, Me.Fed, Me.SS, Me.Medicare, Me.StateTax, Me.DD1, Me.DD2, Me.DD3, Me.DD4, Me.AEIC, Me.Net})
        Me.WagesDataGridView.DataSource = Me.WagesBindingSource
        Me.WagesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WagesDataGridView.EnableHeadersVisualStyles = False
        Me.WagesDataGridView.GridColor = System.Drawing.Color.LightBlue
        Me.HelpProvider.SetHelpString(Me.WagesDataGridView, "Payment history detail for this employee")
        Me.WagesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.WagesDataGridView.Name = "WagesDataGridView"
        Me.WagesDataGridView.ReadOnly = True
        Me.WagesDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.GhostWhite
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.WagesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.WagesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HelpProvider.SetShowHelp(Me.WagesDataGridView, True)
        Me.WagesDataGridView.Size = New System.Drawing.Size(1014, 385)
        Me.WagesDataGridView.TabIndex = 0
        '
        'CheckNo
        '
        Me.CheckNo.DataPropertyName = "CheckNo"
        Me.CheckNo.HeaderText = "Check No"
        Me.CheckNo.Name = "CheckNo"
        Me.CheckNo.ReadOnly = True
        Me.CheckNo.Width = 65
        '
        'PayPeriodEnding
        '
        Me.PayPeriodEnding.DataPropertyName = "PayPeriodEnding"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.PayPeriodEnding.DefaultCellStyle = DataGridViewCellStyle3
        Me.PayPeriodEnding.HeaderText = "Period Ending"
        Me.PayPeriodEnding.Name = "PayPeriodEnding"
        Me.PayPeriodEnding.ReadOnly = True
        '
        'CheckDate
        '
        Me.CheckDate.DataPropertyName = "CheckDate"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.CheckDate.DefaultCellStyle = DataGridViewCellStyle4
        Me.CheckDate.HeaderText = "Check Date"
        Me.CheckDate.Name = "CheckDate"
        Me.CheckDate.ReadOnly = True
        Me.CheckDate.Width = 70
        '
        'Hours
        '
        Me.Hours.DataPropertyName = "Hours"
        Me.Hours.HeaderText = "Hours"
        Me.Hours.Name = "Hours"
        Me.Hours.ReadOnly = True
        Me.Hours.Width = 40
        '
        'OverTimeHours
        '
        Me.OverTimeHours.DataPropertyName = "OverTimeHours"
        Me.OverTimeHours.HeaderText = "O/T"
        Me.OverTimeHours.Name = "OverTimeHours"
        Me.OverTimeHours.ReadOnly = True
        Me.OverTimeHours.Width = 35
        '
        'TipsEarned
        '
        Me.TipsEarned.DataPropertyName = "Tips"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.TipsEarned.DefaultCellStyle = DataGridViewCellStyle5
        Me.TipsEarned.HeaderText = "Tips"
        Me.TipsEarned.Name = "TipsEarned"
        Me.TipsEarned.ReadOnly = True
        Me.TipsEarned.Width = 50
        '
        'Gross
        '
        Me.Gross.DataPropertyName = "Gross"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0"
        Me.Gross.DefaultCellStyle = DataGridViewCellStyle6
        Me.Gross.HeaderText = "Gross Amount"
        Me.Gross.Name = "Gross"
        Me.Gross.ReadOnly = True
        '
        'PD1
        '
        Me.PD1.DataPropertyName = "PD1"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.PD1.DefaultCellStyle = DataGridViewCellStyle7
        Me.PD1.HeaderText = "PD1"
        Me.PD1.Name = "PD1"
        Me.PD1.ReadOnly = True
        Me.PD1.Width = 55
        '
        'PD2
        '
        Me.PD2.DataPropertyName = "PD2"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.PD2.DefaultCellStyle = DataGridViewCellStyle8
        Me.PD2.HeaderText = "PD2"
        Me.PD2.Name = "PD2"
        Me.PD2.ReadOnly = True
        Me.PD2.Width = 55
        '
        'PD3
        '
        Me.PD3.DataPropertyName = "PD3"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.PD3.DefaultCellStyle = DataGridViewCellStyle9
        Me.PD3.HeaderText = "PD3"
        Me.PD3.Name = "PD3"
        Me.PD3.ReadOnly = True
        Me.PD3.Width = 55
        '
        'PD4
        '
        Me.PD4.DataPropertyName = "PD4"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.PD4.DefaultCellStyle = DataGridViewCellStyle10
        Me.PD4.HeaderText = "PD4"
        Me.PD4.Name = "PD4"
        Me.PD4.ReadOnly = True
        Me.PD4.Width = 55
        '
        'Fed
        '
        Me.Fed.DataPropertyName = "Fed"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = "0"
        Me.Fed.DefaultCellStyle = DataGridViewCellStyle11
        Me.Fed.HeaderText = "Fed"
        Me.Fed.Name = "Fed"
        Me.Fed.ReadOnly = True
        Me.Fed.Width = 55
        '
        'SS
        '
        Me.SS.DataPropertyName = "SS"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.SS.DefaultCellStyle = DataGridViewCellStyle12
        Me.SS.HeaderText = "SS"
        Me.SS.Name = "SS"
        Me.SS.ReadOnly = True
        Me.SS.Width = 50
        '
        'Medicare
        '
        Me.Medicare.DataPropertyName = "Medicare"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = "0"
        Me.Medicare.DefaultCellStyle = DataGridViewCellStyle13
        Me.Medicare.HeaderText = "Medicare"
        Me.Medicare.Name = "Medicare"
        Me.Medicare.ReadOnly = True
        Me.Medicare.Width = 55
        '
        'StateTax
        '
        Me.StateTax.DataPropertyName = "StateTax"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = "0"
        Me.StateTax.DefaultCellStyle = DataGridViewCellStyle14
        Me.StateTax.HeaderText = "State Tax"
        Me.StateTax.Name = "StateTax"
        Me.StateTax.ReadOnly = True
        '
        'DD1
        '
        Me.DD1.DataPropertyName = "DD1"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = "0"
        Me.DD1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DD1.HeaderText = "DD1"
        Me.DD1.Name = "DD1"
        Me.DD1.ReadOnly = True
        Me.DD1.Width = 55
        '
        'DD2
        '
        Me.DD2.DataPropertyName = "DD2"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = "0"
        Me.DD2.DefaultCellStyle = DataGridViewCellStyle16
        Me.DD2.HeaderText = "DD2"
        Me.DD2.Name = "DD2"
        Me.DD2.ReadOnly = True
        Me.DD2.Width = 55
        '
        'DD3
        '
        Me.DD3.DataPropertyName = "DD3"
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = "0"
        Me.DD3.DefaultCellStyle = DataGridViewCellStyle17
        Me.DD3.HeaderText = "DD3"
        Me.DD3.Name = "DD3"
        Me.DD3.ReadOnly = True
        Me.DD3.Width = 55
        '
        'DD4
        '
        Me.DD4.DataPropertyName = "DD4"
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = "0"
        Me.DD4.DefaultCellStyle = DataGridViewCellStyle18
        Me.DD4.HeaderText = "DD4"
        Me.DD4.Name = "DD4"
        Me.DD4.ReadOnly = True
        Me.DD4.Width = 55
        '
        'AEIC
        '
        Me.AEIC.DataPropertyName = "AEIC"
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = "0"
        Me.AEIC.DefaultCellStyle = DataGridViewCellStyle19
        Me.AEIC.HeaderText = "AEIC"
        Me.AEIC.Name = "AEIC"
        Me.AEIC.ReadOnly = True
        Me.AEIC.Width = 50
        '
        'Net
        '
        Me.Net.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Net.DataPropertyName = "Net"
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = "0"
        Me.Net.DefaultCellStyle = DataGridViewCellStyle20
        Me.Net.HeaderText = "Net"
        Me.Net.Name = "Net"
        Me.Net.ReadOnly = True
        '
        'TabEmployeeTotals
        '
        Me.TabEmployeeTotals.Controls.Add(Me.GrpTotalsPerMonth)
        Me.TabEmployeeTotals.Controls.Add(Me.GroupBox1)
        Me.HelpProvider.SetHelpString(Me.TabEmployeeTotals, "This employee's total detail information for the selected period")
        Me.TabEmployeeTotals.Location = New System.Drawing.Point(4, 22)
        Me.TabEmployeeTotals.Name = "TabEmployeeTotals"
        Me.TabEmployeeTotals.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider.SetShowHelp(Me.TabEmployeeTotals, True)
        Me.TabEmployeeTotals.Size = New System.Drawing.Size(1014, 385)
        Me.TabEmployeeTotals.TabIndex = 0
        Me.TabEmployeeTotals.Text = "Employee Totals"
        Me.TabEmployeeTotals.UseVisualStyleBackColor = True
        '
        'GrpTotalsPerMonth
        '
        Me.GrpTotalsPerMonth.Controls.Add(Me.lsvCurEmpMonths)
        Me.GrpTotalsPerMonth.Location = New System.Drawing.Point(4, 177)
        Me.GrpTotalsPerMonth.Name = "GrpTotalsPerMonth"
        Me.GrpTotalsPerMonth.Size = New System.Drawing.Size(846, 165)
        Me.GrpTotalsPerMonth.TabIndex = 25
        Me.GrpTotalsPerMonth.TabStop = False
        Me.GrpTotalsPerMonth.Text = "Totals per Month (All Employees)"
        '
        'lsvCurEmpMonths
        '
        Me.lsvCurEmpMonths.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvCurEmpMonths.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lsvCurEmpMonths.Location = New System.Drawing.Point(6, 19)
        Me.lsvCurEmpMonths.Name = "lsvCurEmpMonths"
        Me.lsvCurEmpMonths.Size = New System.Drawing.Size(834, 132)
        Me.lsvCurEmpMonths.TabIndex = 23
        Me.lsvCurEmpMonths.UseCompatibleStateImageBehavior = False
        Me.lsvCurEmpMonths.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Month"
        Me.ColumnHeader1.Width = 96
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Gross"
        Me.ColumnHeader2.Width = 87
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Fed"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "SS"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Med"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "State"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "AEIC"
        Me.ColumnHeader7.Width = 51
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Net"
        Me.ColumnHeader8.Width = 68
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "941 SS"
        Me.ColumnHeader9.Width = 76
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "941 Med"
        Me.ColumnHeader10.Width = 76
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.lblYTDMed941)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Me.lblYTDSS941)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.lblYTDStateTaxable)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.lblYTDSSMedTaxable)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.lblYTDFedTaxable)
        Me.GroupBox1.Controls.Add(Me.GridOtherDeductions)
        Me.GroupBox1.Controls.Add(Me.GridPreTax)
        Me.GroupBox1.Controls.Add(Label42)
        Me.GroupBox1.Controls.Add(Me.lblYTDStateTax)
        Me.GroupBox1.Controls.Add(Label28)
        Me.GroupBox1.Controls.Add(Me.lblYTDAEIC)
        Me.GroupBox1.Controls.Add(Label22)
        Me.GroupBox1.Controls.Add(Me.lblYTDNet)
        Me.GroupBox1.Controls.Add(Label21)
        Me.GroupBox1.Controls.Add(Me.lblYTDMedicare)
        Me.GroupBox1.Controls.Add(Label20)
        Me.GroupBox1.Controls.Add(Me.lblYTDSS)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Me.lblYTDFed)
        Me.GroupBox1.Controls.Add(Label19)
        Me.GroupBox1.Controls.Add(Me.lblYTDGross)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Me.lblYTDOvertimeHours)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Me.lblYTDHours)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(846, 146)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'lblYTDMed941
        '
        Me.lblYTDMed941.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDMed941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDMed941.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDMed941.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDMed941.Location = New System.Drawing.Point(222, 95)
        Me.lblYTDMed941.Name = "lblYTDMed941"
        Me.lblYTDMed941.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDMed941.TabIndex = 49
        '
        'lblYTDSS941
        '
        Me.lblYTDSS941.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDSS941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDSS941.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDSS941.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDSS941.Location = New System.Drawing.Point(222, 76)
        Me.lblYTDSS941.Name = "lblYTDSS941"
        Me.lblYTDSS941.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDSS941.TabIndex = 47
        '
        'lblYTDStateTaxable
        '
        Me.lblYTDStateTaxable.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDStateTaxable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDStateTaxable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDStateTaxable.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDStateTaxable.Location = New System.Drawing.Point(90, 120)
        Me.lblYTDStateTaxable.Name = "lblYTDStateTaxable"
        Me.lblYTDStateTaxable.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDStateTaxable.TabIndex = 45
        '
        'lblYTDSSMedTaxable
        '
        Me.lblYTDSSMedTaxable.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDSSMedTaxable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDSSMedTaxable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDSSMedTaxable.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDSSMedTaxable.Location = New System.Drawing.Point(90, 101)
        Me.lblYTDSSMedTaxable.Name = "lblYTDSSMedTaxable"
        Me.lblYTDSSMedTaxable.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDSSMedTaxable.TabIndex = 43
        '
        'lblYTDFedTaxable
        '
        Me.lblYTDFedTaxable.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDFedTaxable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDFedTaxable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDFedTaxable.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDFedTaxable.Location = New System.Drawing.Point(90, 82)
        Me.lblYTDFedTaxable.Name = "lblYTDFedTaxable"
        Me.lblYTDFedTaxable.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDFedTaxable.TabIndex = 41
        '
        'GridOtherDeductions
        '
        Me.GridOtherDeductions.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.GridOtherDeductions.BackgroundColor = System.Drawing.Color.White
        Me.GridOtherDeductions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridOtherDeductions.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridOtherDeductions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.GridOtherDeductions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GridOtherDeductions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.GridOtherDeductions.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.GridOtherDeductions.Enabled = False
        Me.GridOtherDeductions.EnableHeadersVisualStyles = False
        Me.GridOtherDeductions.GridColor = System.Drawing.Color.White
        Me.GridOtherDeductions.Location = New System.Drawing.Point(630, 16)
        Me.GridOtherDeductions.Name = "GridOtherDeductions"
        Me.GridOtherDeductions.RowHeadersVisible = False
        Me.GridOtherDeductions.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.GridOtherDeductions.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.GridOtherDeductions.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.GridOtherDeductions.Size = New System.Drawing.Size(200, 124)
        Me.GridOtherDeductions.TabIndex = 40
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn1.HeaderText = "Other Deductions"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 114
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.Format = "C2"
        DataGridViewCellStyle23.NullValue = Nothing
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'GridPreTax
        '
        Me.GridPreTax.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.GridPreTax.BackgroundColor = System.Drawing.Color.White
        Me.GridPreTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridPreTax.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridPreTax.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.GridPreTax.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GridPreTax.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PreTaxItem, Me.PreTaxAmt})
        Me.GridPreTax.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.GridPreTax.Enabled = False
        Me.GridPreTax.EnableHeadersVisualStyles = False
        Me.GridPreTax.GridColor = System.Drawing.Color.White
        Me.GridPreTax.Location = New System.Drawing.Point(424, 16)
        Me.GridPreTax.Name = "GridPreTax"
        Me.GridPreTax.RowHeadersVisible = False
        Me.GridPreTax.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.GridPreTax.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.GridPreTax.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.GridPreTax.Size = New System.Drawing.Size(200, 124)
        Me.GridPreTax.TabIndex = 39
        '
        'PreTaxItem
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PreTaxItem.DefaultCellStyle = DataGridViewCellStyle25
        Me.PreTaxItem.HeaderText = "Pre Tax Deductions"
        Me.PreTaxItem.Name = "PreTaxItem"
        Me.PreTaxItem.Width = 125
        '
        'PreTaxAmt
        '
        Me.PreTaxAmt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.Format = "C2"
        DataGridViewCellStyle26.NullValue = Nothing
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PreTaxAmt.DefaultCellStyle = DataGridViewCellStyle26
        Me.PreTaxAmt.HeaderText = "Amount"
        Me.PreTaxAmt.Name = "PreTaxAmt"
        '
        'lblYTDStateTax
        '
        Me.lblYTDStateTax.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDStateTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDStateTax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDStateTax.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDStateTax.Location = New System.Drawing.Point(336, 18)
        Me.lblYTDStateTax.Name = "lblYTDStateTax"
        Me.lblYTDStateTax.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDStateTax.TabIndex = 36
        '
        'lblYTDAEIC
        '
        Me.lblYTDAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDAEIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDAEIC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDAEIC.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDAEIC.Location = New System.Drawing.Point(336, 37)
        Me.lblYTDAEIC.Name = "lblYTDAEIC"
        Me.lblYTDAEIC.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDAEIC.TabIndex = 34
        '
        'lblYTDNet
        '
        Me.lblYTDNet.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDNet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDNet.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDNet.Location = New System.Drawing.Point(336, 56)
        Me.lblYTDNet.Name = "lblYTDNet"
        Me.lblYTDNet.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDNet.TabIndex = 32
        '
        'lblYTDMedicare
        '
        Me.lblYTDMedicare.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDMedicare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDMedicare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDMedicare.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDMedicare.Location = New System.Drawing.Point(222, 56)
        Me.lblYTDMedicare.Name = "lblYTDMedicare"
        Me.lblYTDMedicare.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDMedicare.TabIndex = 30
        '
        'lblYTDSS
        '
        Me.lblYTDSS.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDSS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDSS.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDSS.Location = New System.Drawing.Point(222, 37)
        Me.lblYTDSS.Name = "lblYTDSS"
        Me.lblYTDSS.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDSS.TabIndex = 28
        '
        'lblYTDFed
        '
        Me.lblYTDFed.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDFed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDFed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDFed.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDFed.Location = New System.Drawing.Point(222, 18)
        Me.lblYTDFed.Name = "lblYTDFed"
        Me.lblYTDFed.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDFed.TabIndex = 26
        '
        'lblYTDGross
        '
        Me.lblYTDGross.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDGross.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDGross.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDGross.Location = New System.Drawing.Point(90, 56)
        Me.lblYTDGross.Name = "lblYTDGross"
        Me.lblYTDGross.Size = New System.Drawing.Size(75, 16)
        Me.lblYTDGross.TabIndex = 24
        '
        'lblYTDOvertimeHours
        '
        Me.lblYTDOvertimeHours.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDOvertimeHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDOvertimeHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDOvertimeHours.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDOvertimeHours.Location = New System.Drawing.Point(90, 37)
        Me.lblYTDOvertimeHours.Name = "lblYTDOvertimeHours"
        Me.lblYTDOvertimeHours.Size = New System.Drawing.Size(44, 16)
        Me.lblYTDOvertimeHours.TabIndex = 22
        '
        'lblYTDHours
        '
        Me.lblYTDHours.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYTDHours.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDHours.Location = New System.Drawing.Point(90, 18)
        Me.lblYTDHours.Name = "lblYTDHours"
        Me.lblYTDHours.Size = New System.Drawing.Size(44, 16)
        Me.lblYTDHours.TabIndex = 20
        '
        'TabCompanyTotals
        '
        Me.TabCompanyTotals.Controls.Add(Me.GroupBox7)
        Me.TabCompanyTotals.Controls.Add(Me.GrpCoTotals)
        Me.HelpProvider.SetHelpString(Me.TabCompanyTotals, "Shows the totals for the selected employee for the current period")
        Me.TabCompanyTotals.Location = New System.Drawing.Point(4, 22)
        Me.TabCompanyTotals.Name = "TabCompanyTotals"
        Me.TabCompanyTotals.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpProvider.SetShowHelp(Me.TabCompanyTotals, True)
        Me.TabCompanyTotals.Size = New System.Drawing.Size(1014, 385)
        Me.TabCompanyTotals.TabIndex = 1
        Me.TabCompanyTotals.Text = "Company Totals"
        Me.TabCompanyTotals.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lstViewMonths)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 105)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(829, 165)
        Me.GroupBox7.TabIndex = 24
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Totals per Month (All Employees)"
        '
        'lstViewMonths
        '
        Me.lstViewMonths.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstViewMonths.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.MonthNo, Me.GrossPay, Me.FedTax, Me.SSTax, Me.Med, Me.State, Me.AEICAmt, Me.NetAmt, Me.SS941, Me.Med941, Me.Tax941, Me.Total941})
        Me.lstViewMonths.Location = New System.Drawing.Point(6, 19)
        Me.lstViewMonths.Name = "lstViewMonths"
        Me.lstViewMonths.Size = New System.Drawing.Size(823, 132)
        Me.lstViewMonths.TabIndex = 23
        Me.lstViewMonths.UseCompatibleStateImageBehavior = False
        Me.lstViewMonths.View = System.Windows.Forms.View.Details
        '
        'MonthNo
        '
        Me.MonthNo.Text = "Month"
        Me.MonthNo.Width = 96
        '
        'GrossPay
        '
        Me.GrossPay.Text = "Gross"
        Me.GrossPay.Width = 87
        '
        'FedTax
        '
        Me.FedTax.Text = "Fed"
        '
        'SSTax
        '
        Me.SSTax.Text = "SS"
        '
        'Med
        '
        Me.Med.Text = "Med"
        '
        'State
        '
        Me.State.Text = "State"
        '
        'AEICAmt
        '
        Me.AEICAmt.Text = "AEIC"
        Me.AEICAmt.Width = 51
        '
        'NetAmt
        '
        Me.NetAmt.Text = "Net"
        Me.NetAmt.Width = 68
        '
        'SS941
        '
        Me.SS941.Text = "941 SS"
        Me.SS941.Width = 76
        '
        'Med941
        '
        Me.Med941.Text = "941 Med"
        '
        'Tax941
        '
        Me.Tax941.Text = "941 SS+Med"
        Me.Tax941.Width = 79
        '
        'Total941
        '
        Me.Total941.Text = "Total 941"
        '
        'GrpCoTotals
        '
        Me.GrpCoTotals.BackColor = System.Drawing.Color.Transparent
        Me.GrpCoTotals.Controls.Add(Label10)
        Me.GrpCoTotals.Controls.Add(Me.lblCo941Med)
        Me.GrpCoTotals.Controls.Add(Label30)
        Me.GrpCoTotals.Controls.Add(Me.lblCo941SS)
        Me.GrpCoTotals.Controls.Add(Label8)
        Me.GrpCoTotals.Controls.Add(Label7)
        Me.GrpCoTotals.Controls.Add(Me.lblcoNet)
        Me.GrpCoTotals.Controls.Add(Label44)
        Me.GrpCoTotals.Controls.Add(Me.lblCoStateTax)
        Me.GrpCoTotals.Controls.Add(Label32)
        Me.GrpCoTotals.Controls.Add(Me.lblcoAEIC)
        Me.GrpCoTotals.Controls.Add(Label25)
        Me.GrpCoTotals.Controls.Add(Me.lblCoMedicare)
        Me.GrpCoTotals.Controls.Add(Label27)
        Me.GrpCoTotals.Controls.Add(Me.lblCoSS)
        Me.GrpCoTotals.Controls.Add(Label29)
        Me.GrpCoTotals.Controls.Add(Me.lblCoFed)
        Me.GrpCoTotals.Controls.Add(Label31)
        Me.GrpCoTotals.Controls.Add(Me.lblCoGross)
        Me.GrpCoTotals.Controls.Add(Label33)
        Me.GrpCoTotals.Controls.Add(Me.lblCoOvertimeHours)
        Me.GrpCoTotals.Controls.Add(Label35)
        Me.GrpCoTotals.Controls.Add(Me.lblCoHours)
        Me.HelpProvider.SetHelpString(Me.GrpCoTotals, "Totals for the company for the selected period")
        Me.GrpCoTotals.Location = New System.Drawing.Point(7, 15)
        Me.GrpCoTotals.Name = "GrpCoTotals"
        Me.HelpProvider.SetShowHelp(Me.GrpCoTotals, True)
        Me.GrpCoTotals.Size = New System.Drawing.Size(829, 63)
        Me.GrpCoTotals.TabIndex = 22
        Me.GrpCoTotals.TabStop = False
        Me.GrpCoTotals.Text = "Company"
        '
        'lblCo941Med
        '
        Me.lblCo941Med.BackColor = System.Drawing.Color.Transparent
        Me.lblCo941Med.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCo941Med.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCo941Med.ForeColor = System.Drawing.Color.Navy
        Me.lblCo941Med.Location = New System.Drawing.Point(618, 37)
        Me.lblCo941Med.Name = "lblCo941Med"
        Me.lblCo941Med.Size = New System.Drawing.Size(75, 16)
        Me.lblCo941Med.TabIndex = 40
        '
        'lblCo941SS
        '
        Me.lblCo941SS.BackColor = System.Drawing.Color.Transparent
        Me.lblCo941SS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCo941SS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCo941SS.ForeColor = System.Drawing.Color.Navy
        Me.lblCo941SS.Location = New System.Drawing.Point(618, 18)
        Me.lblCo941SS.Name = "lblCo941SS"
        Me.lblCo941SS.Size = New System.Drawing.Size(75, 16)
        Me.lblCo941SS.TabIndex = 38
        '
        'lblcoNet
        '
        Me.lblcoNet.BackColor = System.Drawing.Color.Transparent
        Me.lblcoNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcoNet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcoNet.ForeColor = System.Drawing.Color.Navy
        Me.lblcoNet.Location = New System.Drawing.Point(737, 35)
        Me.lblcoNet.Name = "lblcoNet"
        Me.lblcoNet.Size = New System.Drawing.Size(75, 16)
        Me.lblcoNet.TabIndex = 36
        '
        'lblCoStateTax
        '
        Me.lblCoStateTax.BackColor = System.Drawing.Color.Transparent
        Me.lblCoStateTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoStateTax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoStateTax.ForeColor = System.Drawing.Color.Navy
        Me.lblCoStateTax.Location = New System.Drawing.Point(481, 37)
        Me.lblCoStateTax.Name = "lblCoStateTax"
        Me.lblCoStateTax.Size = New System.Drawing.Size(75, 16)
        Me.lblCoStateTax.TabIndex = 34
        '
        'lblcoAEIC
        '
        Me.lblcoAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblcoAEIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcoAEIC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcoAEIC.ForeColor = System.Drawing.Color.Navy
        Me.lblcoAEIC.Location = New System.Drawing.Point(198, 37)
        Me.lblcoAEIC.Name = "lblcoAEIC"
        Me.lblcoAEIC.Size = New System.Drawing.Size(75, 16)
        Me.lblcoAEIC.TabIndex = 32
        '
        'lblCoMedicare
        '
        Me.lblCoMedicare.BackColor = System.Drawing.Color.Transparent
        Me.lblCoMedicare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoMedicare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoMedicare.ForeColor = System.Drawing.Color.Navy
        Me.lblCoMedicare.Location = New System.Drawing.Point(481, 18)
        Me.lblCoMedicare.Name = "lblCoMedicare"
        Me.lblCoMedicare.Size = New System.Drawing.Size(75, 16)
        Me.lblCoMedicare.TabIndex = 30
        '
        'lblCoSS
        '
        Me.lblCoSS.BackColor = System.Drawing.Color.Transparent
        Me.lblCoSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoSS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoSS.ForeColor = System.Drawing.Color.Navy
        Me.lblCoSS.Location = New System.Drawing.Point(333, 37)
        Me.lblCoSS.Name = "lblCoSS"
        Me.lblCoSS.Size = New System.Drawing.Size(75, 16)
        Me.lblCoSS.TabIndex = 28
        '
        'lblCoFed
        '
        Me.lblCoFed.BackColor = System.Drawing.Color.Transparent
        Me.lblCoFed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoFed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoFed.ForeColor = System.Drawing.Color.Navy
        Me.lblCoFed.Location = New System.Drawing.Point(333, 18)
        Me.lblCoFed.Name = "lblCoFed"
        Me.lblCoFed.Size = New System.Drawing.Size(75, 16)
        Me.lblCoFed.TabIndex = 26
        '
        'lblCoGross
        '
        Me.lblCoGross.BackColor = System.Drawing.Color.Transparent
        Me.lblCoGross.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoGross.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoGross.ForeColor = System.Drawing.Color.Navy
        Me.lblCoGross.Location = New System.Drawing.Point(198, 16)
        Me.lblCoGross.Name = "lblCoGross"
        Me.lblCoGross.Size = New System.Drawing.Size(75, 16)
        Me.lblCoGross.TabIndex = 24
        '
        'lblCoOvertimeHours
        '
        Me.lblCoOvertimeHours.BackColor = System.Drawing.Color.Transparent
        Me.lblCoOvertimeHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoOvertimeHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoOvertimeHours.ForeColor = System.Drawing.Color.Navy
        Me.lblCoOvertimeHours.Location = New System.Drawing.Point(98, 37)
        Me.lblCoOvertimeHours.Name = "lblCoOvertimeHours"
        Me.lblCoOvertimeHours.Size = New System.Drawing.Size(44, 16)
        Me.lblCoOvertimeHours.TabIndex = 22
        '
        'lblCoHours
        '
        Me.lblCoHours.BackColor = System.Drawing.Color.Transparent
        Me.lblCoHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCoHours.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoHours.ForeColor = System.Drawing.Color.Navy
        Me.lblCoHours.Location = New System.Drawing.Point(98, 18)
        Me.lblCoHours.Name = "lblCoHours"
        Me.lblCoHours.Size = New System.Drawing.Size(44, 16)
        Me.lblCoHours.TabIndex = 20
        '
        'TabAllEmployees
        '
        Me.TabAllEmployees.Controls.Add(Me.ListViewAll)
        Me.TabAllEmployees.Location = New System.Drawing.Point(4, 22)
        Me.TabAllEmployees.Name = "TabAllEmployees"
        Me.TabAllEmployees.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAllEmployees.Size = New System.Drawing.Size(1014, 385)
        Me.TabAllEmployees.TabIndex = 3
        Me.TabAllEmployees.Text = "All Employees"
        Me.TabAllEmployees.UseVisualStyleBackColor = True
        '
        'ListViewAll
        '
        Me.ListViewAll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CheckNumber, Me.PeriodEnding, Me.CheckPaidDate, Me.GrossAmount, Me.Tips, Me.NetAmount})
        Me.ListViewAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider.SetHelpString(Me.ListViewAll, "Detail information for all your employees")
        Me.ListViewAll.Location = New System.Drawing.Point(3, 3)
        Me.ListViewAll.Name = "ListViewAll"
        Me.HelpProvider.SetShowHelp(Me.ListViewAll, True)
        Me.ListViewAll.Size = New System.Drawing.Size(1008, 379)
        Me.ListViewAll.TabIndex = 37
        Me.ListViewAll.UseCompatibleStateImageBehavior = False
        Me.ListViewAll.View = System.Windows.Forms.View.Details
        '
        'CheckNumber
        '
        Me.CheckNumber.Text = "Check No"
        Me.CheckNumber.Width = 80
        '
        'PeriodEnding
        '
        Me.PeriodEnding.Text = "Period Ending"
        Me.PeriodEnding.Width = 84
        '
        'CheckPaidDate
        '
        Me.CheckPaidDate.Text = "Check Date"
        Me.CheckPaidDate.Width = 84
        '
        'GrossAmount
        '
        Me.GrossAmount.Text = "Gross Amount"
        Me.GrossAmount.Width = 86
        '
        'Tips
        '
        Me.Tips.Text = "Tips"
        '
        'NetAmount
        '
        Me.NetAmount.Text = "Net Amount"
        Me.NetAmount.Width = 86
        '
        'TabSUTA
        '
        Me.TabSUTA.Controls.Add(Me.lblSutaCap)
        Me.TabSUTA.Controls.Add(Label39)
        Me.TabSUTA.Controls.Add(Me.lblTaxableWages)
        Me.TabSUTA.Controls.Add(Me.lblInExcessOfSutaCap)
        Me.TabSUTA.Controls.Add(Label34)
        Me.TabSUTA.Controls.Add(Label36)
        Me.TabSUTA.Controls.Add(Me.lblGrossWages)
        Me.TabSUTA.Controls.Add(Me.ListViewSummary)
        Me.TabSUTA.Location = New System.Drawing.Point(4, 22)
        Me.TabSUTA.Name = "TabSUTA"
        Me.TabSUTA.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSUTA.Size = New System.Drawing.Size(1014, 385)
        Me.TabSUTA.TabIndex = 4
        Me.TabSUTA.Text = "State Unemployment Wages this Qtr"
        Me.TabSUTA.UseVisualStyleBackColor = True
        '
        'lblSutaCap
        '
        Me.lblSutaCap.AutoSize = True
        Me.lblSutaCap.Location = New System.Drawing.Point(529, 51)
        Me.lblSutaCap.Name = "lblSutaCap"
        Me.lblSutaCap.Size = New System.Drawing.Size(0, 13)
        Me.lblSutaCap.TabIndex = 45
        '
        'lblTaxableWages
        '
        Me.lblTaxableWages.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxableWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxableWages.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableWages.ForeColor = System.Drawing.Color.Navy
        Me.lblTaxableWages.Location = New System.Drawing.Point(578, 78)
        Me.lblTaxableWages.Name = "lblTaxableWages"
        Me.lblTaxableWages.Size = New System.Drawing.Size(75, 16)
        Me.lblTaxableWages.TabIndex = 43
        '
        'lblInExcessOfSutaCap
        '
        Me.lblInExcessOfSutaCap.BackColor = System.Drawing.Color.Transparent
        Me.lblInExcessOfSutaCap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInExcessOfSutaCap.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInExcessOfSutaCap.ForeColor = System.Drawing.Color.Navy
        Me.lblInExcessOfSutaCap.Location = New System.Drawing.Point(578, 51)
        Me.lblInExcessOfSutaCap.Name = "lblInExcessOfSutaCap"
        Me.lblInExcessOfSutaCap.Size = New System.Drawing.Size(75, 16)
        Me.lblInExcessOfSutaCap.TabIndex = 42
        '
        'lblGrossWages
        '
        Me.lblGrossWages.BackColor = System.Drawing.Color.Transparent
        Me.lblGrossWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGrossWages.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrossWages.ForeColor = System.Drawing.Color.Navy
        Me.lblGrossWages.Location = New System.Drawing.Point(578, 26)
        Me.lblGrossWages.Name = "lblGrossWages"
        Me.lblGrossWages.Size = New System.Drawing.Size(75, 16)
        Me.lblGrossWages.TabIndex = 39
        '
        'ListViewSummary
        '
        Me.ListViewSummary.AllowColumnReorder = True
        Me.ListViewSummary.AutoArrange = False
        Me.ListViewSummary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SSN, Me.LastName, Me.MI, Me.FirstName, Me.GrossWages})
        Me.ListViewSummary.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListViewSummary.FullRowSelect = True
        Me.ListViewSummary.GridLines = True
        Me.ListViewSummary.HideSelection = False
        Me.ListViewSummary.Location = New System.Drawing.Point(3, 3)
        Me.ListViewSummary.Name = "ListViewSummary"
        Me.ListViewSummary.ShowGroups = False
        Me.ListViewSummary.Size = New System.Drawing.Size(441, 379)
        Me.ListViewSummary.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListViewSummary.TabIndex = 38
        Me.ListViewSummary.UseCompatibleStateImageBehavior = False
        Me.ListViewSummary.View = System.Windows.Forms.View.Details
        '
        'SSN
        '
        Me.SSN.Text = "SSN"
        Me.SSN.Width = 80
        '
        'LastName
        '
        Me.LastName.Text = "Last Name"
        Me.LastName.Width = 100
        '
        'MI
        '
        Me.MI.Text = "MI"
        Me.MI.Width = 30
        '
        'FirstName
        '
        Me.FirstName.Text = "First Name"
        Me.FirstName.Width = 100
        '
        'GrossWages
        '
        Me.GrossWages.Text = "Gross Wages"
        Me.GrossWages.Width = 125
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'grpCheck
        '
        Me.grpCheck.AutoScroll = True
        Me.grpCheck.BackColor = System.Drawing.Color.Transparent
        Me.grpCheck.BackgroundImage = My.Resources.Resources.DisabledCheck
        Me.grpCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grpCheck.Controls.Add(Me.GroupBox6)
        Me.grpCheck.Controls.Add(Me.lblStateTaxMsg)
        Me.grpCheck.Controls.Add(Me.lblEmplName2)
        Me.grpCheck.Controls.Add(Me.GroupBox5)
        Me.grpCheck.Controls.Add(Me.PayPeriodPicker)
        Me.grpCheck.Controls.Add(Me.GroupBox3)
        Me.grpCheck.Controls.Add(PayPeriodEndingLabel)
        Me.grpCheck.Controls.Add(Me.GroupBox4)
        Me.grpCheck.Controls.Add(Me.CheckDatePicker)
        Me.grpCheck.Controls.Add(Me.TextBoxCheckNo)
        Me.grpCheck.Controls.Add(CheckDateLabel)
        Me.grpCheck.Controls.Add(Label41)
        Me.grpCheck.Controls.Add(Me.GroupEarnings)
        Me.grpCheck.Controls.Add(Me.TextBoxNotes)
        Me.grpCheck.Controls.Add(Me.GroupTaxes)
        Me.grpCheck.Controls.Add(Label38)
        Me.grpCheck.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpCheck.Enabled = False
        Me.grpCheck.ForeColor = System.Drawing.Color.Black
        Me.grpCheck.Location = New System.Drawing.Point(0, 38)
        Me.grpCheck.Name = "grpCheck"
        Me.grpCheck.Size = New System.Drawing.Size(1028, 200)
        Me.grpCheck.TabIndex = 30
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.lblTaxableState)
        Me.GroupBox6.Controls.Add(Me.lblTaxableSSMed)
        Me.GroupBox6.Controls.Add(Me.lblTaxableFed)
        Me.GroupBox6.Controls.Add(Label1)
        Me.GroupBox6.Controls.Add(Label2)
        Me.GroupBox6.Controls.Add(Label3)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox6.Location = New System.Drawing.Point(676, 49)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(224, 65)
        Me.GroupBox6.TabIndex = 60
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Taxable Amounts"
        '
        'lblTaxableState
        '
        Me.lblTaxableState.AutoSize = True
        Me.lblTaxableState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "StateTaxable", True))
        Me.lblTaxableState.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableState.Location = New System.Drawing.Point(96, 48)
        Me.lblTaxableState.Name = "lblTaxableState"
        Me.lblTaxableState.Size = New System.Drawing.Size(0, 14)
        Me.lblTaxableState.TabIndex = 36
        '
        'lblTaxableSSMed
        '
        Me.lblTaxableSSMed.AutoSize = True
        Me.lblTaxableSSMed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "SSMedTaxable", True))
        Me.lblTaxableSSMed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableSSMed.Location = New System.Drawing.Point(96, 32)
        Me.lblTaxableSSMed.Name = "lblTaxableSSMed"
        Me.lblTaxableSSMed.Size = New System.Drawing.Size(0, 14)
        Me.lblTaxableSSMed.TabIndex = 35
        '
        'lblTaxableFed
        '
        Me.lblTaxableFed.AutoSize = True
        Me.lblTaxableFed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WagesBindingSource, "FedTaxable", True))
        Me.lblTaxableFed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxableFed.Location = New System.Drawing.Point(96, 15)
        Me.lblTaxableFed.Name = "lblTaxableFed"
        Me.lblTaxableFed.Size = New System.Drawing.Size(0, 14)
        Me.lblTaxableFed.TabIndex = 34
        '
        'ToolStripSave
        '
        Me.ToolStripSave.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripSave.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripSave.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator8, Me.btnCancel, Me.btnSave, Me.ToolStripSeparator7, Me.btnCalculate, Me.ToolStripSeparator1, Me.btnReverseCalculator})
        Me.ToolStripSave.Location = New System.Drawing.Point(8, 10)
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStripSave.Size = New System.Drawing.Size(373, 25)
        Me.ToolStripSave.TabIndex = 56
        Me.ToolStripSave.Text = "ToolStrip1"
        Me.ToolStripSave.Visible = False
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(59, 22)
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(99, 22)
        Me.btnSave.Text = "Save Paycheck"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'btnCalculate
        '
        Me.btnCalculate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCalculate.Image = CType(resources.GetObject("btnCalculate.Image"), System.Drawing.Image)
        Me.btnCalculate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(55, 22)
        Me.btnCalculate.Text = "Calculate"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnReverseCalculator
        '
        Me.btnReverseCalculator.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnReverseCalculator.Image = CType(resources.GetObject("btnReverseCalculator.Image"), System.Drawing.Image)
        Me.btnReverseCalculator.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnReverseCalculator.Name = "btnReverseCalculator"
        Me.btnReverseCalculator.Size = New System.Drawing.Size(99, 22)
        Me.btnReverseCalculator.Text = "Reverse Paycheck"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DataSource = Me.EmployeesBindingSource
        Me.ComboBox1.DisplayMember = "FormattedName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox1.Location = New System.Drawing.Point(472, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(244, 22)
        Me.ComboBox1.TabIndex = 21
        Me.ComboBox1.ValueMember = "SSN"
        '
        'WagesToolStrip
        '
        Me.WagesToolStrip.BackColor = System.Drawing.Color.GhostWhite
        Me.WagesToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.WagesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator9, Me.btnNew, Me.btnDelete, Me.ToolStripSeparator10, Me.ToolStripPrintButton, Me.ToolStripSeparator11, Me.btnDuration, Me.btnYear, Me.ToolStripSeparator12, Me.btn941, Me.ToolStripSeparator14, Me.btnPurge, Me.ToolStripSeparator2, Me.btnClose})
        Me.WagesToolStrip.Location = New System.Drawing.Point(8, 10)
        Me.WagesToolStrip.Name = "WagesToolStrip"
        Me.WagesToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.WagesToolStrip.Size = New System.Drawing.Size(448, 25)
        Me.WagesToolStrip.TabIndex = 57
        Me.WagesToolStrip.Text = "ToolStrip2"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(96, 22)
        Me.btnNew.Text = "New Paycheck"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeftAutoMirrorImage = True
        Me.btnDelete.Size = New System.Drawing.Size(58, 22)
        Me.btnDelete.Text = "Delete"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripPrintButton
        '
        Me.ToolStripPrintButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPrintCheck, Me.btnPrtRpt, Me.btnPrtScr})
        Me.ToolStripPrintButton.Image = CType(resources.GetObject("ToolStripPrintButton.Image"), System.Drawing.Image)
        Me.ToolStripPrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripPrintButton.Name = "ToolStripPrintButton"
        Me.ToolStripPrintButton.Size = New System.Drawing.Size(58, 22)
        Me.ToolStripPrintButton.Text = "Print"
        '
        'btnPrintCheck
        '
        Me.btnPrintCheck.Name = "btnPrintCheck"
        Me.btnPrintCheck.Size = New System.Drawing.Size(155, 22)
        Me.btnPrintCheck.Text = "This Paycheck"
        '
        'btnPrtRpt
        '
        Me.btnPrtRpt.Name = "btnPrtRpt"
        Me.btnPrtRpt.Size = New System.Drawing.Size(155, 22)
        Me.btnPrtRpt.Text = "History Report"
        '
        'btnPrtScr
        '
        Me.btnPrtScr.Name = "btnPrtScr"
        Me.btnPrtScr.Size = New System.Drawing.Size(155, 22)
        Me.btnPrtScr.Text = "Screen"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'btnDuration
        '
        Me.btnDuration.BackColor = System.Drawing.Color.Transparent
        Me.btnDuration.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDuration.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnDuration.Image = CType(resources.GetObject("btnDuration.Image"), System.Drawing.Image)
        Me.btnDuration.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDuration.Name = "btnDuration"
        Me.btnDuration.Size = New System.Drawing.Size(33, 22)
        Me.btnDuration.Text = "Year"
        Me.btnDuration.ToolTipText = "View Other Period"
        '
        'btnYear
        '
        Me.btnYear.BackColor = System.Drawing.Color.Transparent
        Me.btnYear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnYear.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnYear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnYear.Name = "btnYear"
        Me.btnYear.Size = New System.Drawing.Size(23, 22)
        Me.btnYear.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnYear.ToolTipText = "View Other Year"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'btn941
        '
        Me.btn941.BackColor = System.Drawing.Color.Transparent
        Me.btn941.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btn941.Enabled = False
        Me.btn941.ForeColor = System.Drawing.Color.SteelBlue
        Me.btn941.Image = CType(resources.GetObject("btn941.Image"), System.Drawing.Image)
        Me.btn941.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn941.Name = "btn941"
        Me.btn941.Size = New System.Drawing.Size(56, 22)
        Me.btn941.Text = "Form 941"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'btnPurge
        '
        Me.btnPurge.BackColor = System.Drawing.Color.Transparent
        Me.btnPurge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPurge.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnPurge.Image = CType(resources.GetObject("btnPurge.Image"), System.Drawing.Image)
        Me.btnPurge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPurge.Name = "btnPurge"
        Me.btnPurge.Size = New System.Drawing.Size(39, 22)
        Me.btnPurge.Text = "Purge"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.White
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnClose.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(37, 22)
        Me.btnClose.Text = "Close"
        '
        'grpMenu
        '
        Me.grpMenu.BackColor = System.Drawing.Color.White
        Me.grpMenu.Controls.Add(Me.WagesToolStrip)
        Me.grpMenu.Controls.Add(Me.ComboBox1)
        Me.grpMenu.Controls.Add(Me.ToolStripSave)
        Me.grpMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpMenu.Location = New System.Drawing.Point(0, 0)
        Me.grpMenu.Name = "grpMenu"
        Me.grpMenu.Size = New System.Drawing.Size(1028, 38)
        Me.grpMenu.TabIndex = 28
        Me.grpMenu.TabStop = False
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.Gainsboro
        Me.Splitter1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 238)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1028, 10)
        Me.Splitter1.TabIndex = 31
        Me.Splitter1.TabStop = False
        '
        'grpButtons
        '
        Me.grpButtons.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grpButtons.Controls.Add(Me.TabControl1)
        Me.grpButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpButtons.Location = New System.Drawing.Point(0, 248)
        Me.grpButtons.Name = "grpButtons"
        Me.grpButtons.Size = New System.Drawing.Size(1028, 429)
        Me.grpButtons.TabIndex = 32
        Me.grpButtons.TabStop = False
        '
        'Forms941BindingSource
        '
        Me.Forms941BindingSource.DataMember = "Forms941"
        Me.Forms941BindingSource.DataSource = Me.LordeTraDataSet
        '
        'Forms941TableAdapter
        '
        Me.Forms941TableAdapter.ClearBeforeFill = True
        '
        'WagesTableAdapter
        '
        Me.WagesTableAdapter.ClearBeforeFill = True
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'PayChecksPrem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1028, 677)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpButtons)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.grpCheck)
        Me.Controls.Add(Me.grpMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayChecksPrem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PayChecks"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupTaxes.ResumeLayout(False)
        Me.GroupTaxes.PerformLayout()
        Me.GroupEarnings.ResumeLayout(False)
        Me.GroupEarnings.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        CType(Me.WagesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEmployeeTotals.ResumeLayout(False)
        Me.GrpTotalsPerMonth.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GridOtherDeductions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPreTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCompanyTotals.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GrpCoTotals.ResumeLayout(False)
        Me.TabAllEmployees.ResumeLayout(False)
        Me.TabSUTA.ResumeLayout(False)
        Me.TabSUTA.PerformLayout()
        Me.grpCheck.ResumeLayout(False)
        Me.grpCheck.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ToolStripSave.ResumeLayout(False)
        Me.ToolStripSave.PerformLayout()
        Me.WagesToolStrip.ResumeLayout(False)
        Me.WagesToolStrip.PerformLayout()
        Me.grpMenu.ResumeLayout(False)
        Me.grpMenu.PerformLayout()
        Me.grpButtons.ResumeLayout(False)
        CType(Me.Forms941BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
