Partial Class formOverrides
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabFed = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtFedPerc = New System.Windows.Forms.TextBox
        Me.txtFedFixed = New System.Windows.Forms.TextBox
        Me.rdoFedPerc = New System.Windows.Forms.RadioButton
        Me.rdoFedFixed = New System.Windows.Forms.RadioButton
        Me.rdoFedAutomatic = New System.Windows.Forms.RadioButton
        Me.TabMedi = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtMediPerc = New System.Windows.Forms.TextBox
        Me.txtMediFixed = New System.Windows.Forms.TextBox
        Me.rdoMediPerc = New System.Windows.Forms.RadioButton
        Me.rdoMediFixed = New System.Windows.Forms.RadioButton
        Me.rdoMediAutomatic = New System.Windows.Forms.RadioButton
        Me.TabSS = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtSSPerc = New System.Windows.Forms.TextBox
        Me.txtSSFixed = New System.Windows.Forms.TextBox
        Me.rdoSSPerc = New System.Windows.Forms.RadioButton
        Me.rdoSSFixed = New System.Windows.Forms.RadioButton
        Me.rdoSSAutomatic = New System.Windows.Forms.RadioButton
        Me.TabOther1 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtD1Title = New System.Windows.Forms.TextBox
        Me.txtD1Perc = New System.Windows.Forms.TextBox
        Me.txtD1Fixed = New System.Windows.Forms.TextBox
        Me.rdoD1Perc = New System.Windows.Forms.RadioButton
        Me.rdoD1Fixed = New System.Windows.Forms.RadioButton
        Me.TabOther2 = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtD2Title = New System.Windows.Forms.TextBox
        Me.txtD2Perc = New System.Windows.Forms.TextBox
        Me.txtD2Fixed = New System.Windows.Forms.TextBox
        Me.rdoD2Perc = New System.Windows.Forms.RadioButton
        Me.rdoD2Fixed = New System.Windows.Forms.RadioButton
        Me.TabOther3 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtD3Title = New System.Windows.Forms.TextBox
        Me.txtD3Perc = New System.Windows.Forms.TextBox
        Me.txtD3Fixed = New System.Windows.Forms.TextBox
        Me.rdoD3Perc = New System.Windows.Forms.RadioButton
        Me.rdoD3Fixed = New System.Windows.Forms.RadioButton
        Me.TabOther4 = New System.Windows.Forms.TabPage
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtD4Title = New System.Windows.Forms.TextBox
        Me.txtD4Perc = New System.Windows.Forms.TextBox
        Me.txtD4Fixed = New System.Windows.Forms.TextBox
        Me.rdoD4Perc = New System.Windows.Forms.RadioButton
        Me.rdoD4Fixed = New System.Windows.Forms.RadioButton
        Me.TabPreTax1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkP1SSMedTaxable = New System.Windows.Forms.CheckBox
        Me.chkP1StateTaxable = New System.Windows.Forms.CheckBox
        Me.chkP1FedTaxable = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtP1Title = New System.Windows.Forms.TextBox
        Me.txtP1Perc = New System.Windows.Forms.TextBox
        Me.txtP1Fixed = New System.Windows.Forms.TextBox
        Me.rdoP1Perc = New System.Windows.Forms.RadioButton
        Me.rdoP1Fixed = New System.Windows.Forms.RadioButton
        Me.TabPreTax2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkP2SSMedTaxable = New System.Windows.Forms.CheckBox
        Me.chkP2StateTaxable = New System.Windows.Forms.CheckBox
        Me.chkP2FedTaxable = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtP2Title = New System.Windows.Forms.TextBox
        Me.txtP2Perc = New System.Windows.Forms.TextBox
        Me.txtP2Fixed = New System.Windows.Forms.TextBox
        Me.rdoP2Perc = New System.Windows.Forms.RadioButton
        Me.rdoP2Fixed = New System.Windows.Forms.RadioButton
        Me.TabPreTax3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkP3SSMedTaxable = New System.Windows.Forms.CheckBox
        Me.chkP3StateTaxable = New System.Windows.Forms.CheckBox
        Me.chkP3FedTaxable = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtP3Title = New System.Windows.Forms.TextBox
        Me.txtP3Perc = New System.Windows.Forms.TextBox
        Me.txtP3Fixed = New System.Windows.Forms.TextBox
        Me.rdoP3Perc = New System.Windows.Forms.RadioButton
        Me.rdoP3Fixed = New System.Windows.Forms.RadioButton
        Me.TabPreTax4 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkP4SSMedTaxable = New System.Windows.Forms.CheckBox
        Me.chkP4StateTaxable = New System.Windows.Forms.CheckBox
        Me.chkP4FedTaxable = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtP4Title = New System.Windows.Forms.TextBox
        Me.txtP4Perc = New System.Windows.Forms.TextBox
        Me.txtP4Fixed = New System.Windows.Forms.TextBox
        Me.rdoP4Perc = New System.Windows.Forms.RadioButton
        Me.rdoP4Fixed = New System.Windows.Forms.RadioButton
        Me.TabState = New System.Windows.Forms.TabPage
        Me.txtStatePerc = New System.Windows.Forms.TextBox
        Me.txtStateFixed = New System.Windows.Forms.TextBox
        Me.rdoStatePerc = New System.Windows.Forms.RadioButton
        Me.rdoStateFixed = New System.Windows.Forms.RadioButton
        Me.rdoStateAutomatic = New System.Windows.Forms.RadioButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabFed.SuspendLayout()
        Me.TabMedi.SuspendLayout()
        Me.TabSS.SuspendLayout()
        Me.TabOther1.SuspendLayout()
        Me.TabOther2.SuspendLayout()
        Me.TabOther3.SuspendLayout()
        Me.TabOther4.SuspendLayout()
        Me.TabPreTax1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPreTax2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPreTax3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPreTax4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabState.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabFed)
        Me.TabControl1.Controls.Add(Me.TabMedi)
        Me.TabControl1.Controls.Add(Me.TabSS)
        Me.TabControl1.Controls.Add(Me.TabOther1)
        Me.TabControl1.Controls.Add(Me.TabOther2)
        Me.TabControl1.Controls.Add(Me.TabOther3)
        Me.TabControl1.Controls.Add(Me.TabOther4)
        Me.TabControl1.Controls.Add(Me.TabPreTax1)
        Me.TabControl1.Controls.Add(Me.TabPreTax2)
        Me.TabControl1.Controls.Add(Me.TabPreTax3)
        Me.TabControl1.Controls.Add(Me.TabPreTax4)
        Me.TabControl1.Controls.Add(Me.TabState)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(90, 19)
        Me.TabControl1.Location = New System.Drawing.Point(4, 2)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(384, 184)
        Me.TabControl1.TabIndex = 1
        '
        'TabFed
        '
        Me.TabFed.Controls.Add(Me.Label10)
        Me.TabFed.Controls.Add(Me.txtFedPerc)
        Me.TabFed.Controls.Add(Me.txtFedFixed)
        Me.TabFed.Controls.Add(Me.rdoFedPerc)
        Me.TabFed.Controls.Add(Me.rdoFedFixed)
        Me.TabFed.Controls.Add(Me.rdoFedAutomatic)
        Me.TabFed.Location = New System.Drawing.Point(4, 42)
        Me.TabFed.Name = "TabFed"
        Me.TabFed.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFed.Size = New System.Drawing.Size(376, 138)
        Me.TabFed.TabIndex = 0
        Me.TabFed.Text = "Fed"
        Me.TabFed.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label10.Image = My.Resources.Resources.BlueGradient
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(370, 17)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Federal Tax"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFedPerc
        '
        Me.txtFedPerc.BackColor = System.Drawing.Color.White
        Me.txtFedPerc.ForeColor = System.Drawing.Color.Black
        Me.txtFedPerc.Location = New System.Drawing.Point(111, 75)
        Me.txtFedPerc.Name = "txtFedPerc"
        Me.txtFedPerc.Size = New System.Drawing.Size(58, 20)
        Me.txtFedPerc.TabIndex = 2
        Me.txtFedPerc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFedFixed
        '
        Me.txtFedFixed.BackColor = System.Drawing.Color.White
        Me.txtFedFixed.ForeColor = System.Drawing.Color.Black
        Me.txtFedFixed.Location = New System.Drawing.Point(111, 53)
        Me.txtFedFixed.Name = "txtFedFixed"
        Me.txtFedFixed.Size = New System.Drawing.Size(58, 20)
        Me.txtFedFixed.TabIndex = 0
        Me.txtFedFixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoFedPerc
        '
        Me.rdoFedPerc.AutoSize = True
        Me.rdoFedPerc.ForeColor = System.Drawing.Color.Black
        Me.rdoFedPerc.Location = New System.Drawing.Point(175, 78)
        Me.rdoFedPerc.Name = "rdoFedPerc"
        Me.rdoFedPerc.Size = New System.Drawing.Size(81, 18)
        Me.rdoFedPerc.TabIndex = 3
        Me.rdoFedPerc.TabStop = True
        Me.rdoFedPerc.Text = "% of Gross"
        Me.rdoFedPerc.UseVisualStyleBackColor = True
        '
        'rdoFedFixed
        '
        Me.rdoFedFixed.AutoSize = True
        Me.rdoFedFixed.ForeColor = System.Drawing.Color.Black
        Me.rdoFedFixed.Location = New System.Drawing.Point(175, 53)
        Me.rdoFedFixed.Name = "rdoFedFixed"
        Me.rdoFedFixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoFedFixed.TabIndex = 1
        Me.rdoFedFixed.TabStop = True
        Me.rdoFedFixed.Text = "Fixed Amount"
        Me.rdoFedFixed.UseVisualStyleBackColor = True
        '
        'rdoFedAutomatic
        '
        Me.rdoFedAutomatic.AutoSize = True
        Me.rdoFedAutomatic.Checked = True
        Me.rdoFedAutomatic.ForeColor = System.Drawing.Color.Black
        Me.rdoFedAutomatic.Location = New System.Drawing.Point(175, 28)
        Me.rdoFedAutomatic.Name = "rdoFedAutomatic"
        Me.rdoFedAutomatic.Size = New System.Drawing.Size(73, 18)
        Me.rdoFedAutomatic.TabIndex = 0
        Me.rdoFedAutomatic.TabStop = True
        Me.rdoFedAutomatic.Text = "Automatic"
        Me.rdoFedAutomatic.UseVisualStyleBackColor = True
        '
        'TabMedi
        '
        Me.TabMedi.Controls.Add(Me.Label12)
        Me.TabMedi.Controls.Add(Me.txtMediPerc)
        Me.TabMedi.Controls.Add(Me.txtMediFixed)
        Me.TabMedi.Controls.Add(Me.rdoMediPerc)
        Me.TabMedi.Controls.Add(Me.rdoMediFixed)
        Me.TabMedi.Controls.Add(Me.rdoMediAutomatic)
        Me.TabMedi.Location = New System.Drawing.Point(4, 42)
        Me.TabMedi.Name = "TabMedi"
        Me.TabMedi.Size = New System.Drawing.Size(376, 138)
        Me.TabMedi.TabIndex = 2
        Me.TabMedi.Text = "Medicare"
        Me.TabMedi.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label12.Image = My.Resources.Resources.BlueGradient
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(376, 17)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Medicare"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMediPerc
        '
        Me.txtMediPerc.BackColor = System.Drawing.Color.White
        Me.txtMediPerc.ForeColor = System.Drawing.Color.Black
        Me.txtMediPerc.Location = New System.Drawing.Point(111, 75)
        Me.txtMediPerc.Name = "txtMediPerc"
        Me.txtMediPerc.Size = New System.Drawing.Size(58, 20)
        Me.txtMediPerc.TabIndex = 13
        Me.txtMediPerc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMediFixed
        '
        Me.txtMediFixed.BackColor = System.Drawing.Color.White
        Me.txtMediFixed.ForeColor = System.Drawing.Color.Black
        Me.txtMediFixed.Location = New System.Drawing.Point(111, 53)
        Me.txtMediFixed.Name = "txtMediFixed"
        Me.txtMediFixed.Size = New System.Drawing.Size(58, 20)
        Me.txtMediFixed.TabIndex = 11
        Me.txtMediFixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoMediPerc
        '
        Me.rdoMediPerc.AutoSize = True
        Me.rdoMediPerc.ForeColor = System.Drawing.Color.Black
        Me.rdoMediPerc.Location = New System.Drawing.Point(175, 78)
        Me.rdoMediPerc.Name = "rdoMediPerc"
        Me.rdoMediPerc.Size = New System.Drawing.Size(81, 18)
        Me.rdoMediPerc.TabIndex = 14
        Me.rdoMediPerc.TabStop = True
        Me.rdoMediPerc.Text = "% of Gross"
        Me.rdoMediPerc.UseVisualStyleBackColor = True
        '
        'rdoMediFixed
        '
        Me.rdoMediFixed.AutoSize = True
        Me.rdoMediFixed.ForeColor = System.Drawing.Color.Black
        Me.rdoMediFixed.Location = New System.Drawing.Point(175, 53)
        Me.rdoMediFixed.Name = "rdoMediFixed"
        Me.rdoMediFixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoMediFixed.TabIndex = 12
        Me.rdoMediFixed.TabStop = True
        Me.rdoMediFixed.Text = "Fixed Amount"
        Me.rdoMediFixed.UseVisualStyleBackColor = True
        '
        'rdoMediAutomatic
        '
        Me.rdoMediAutomatic.AutoSize = True
        Me.rdoMediAutomatic.Checked = True
        Me.rdoMediAutomatic.ForeColor = System.Drawing.Color.Black
        Me.rdoMediAutomatic.Location = New System.Drawing.Point(175, 28)
        Me.rdoMediAutomatic.Name = "rdoMediAutomatic"
        Me.rdoMediAutomatic.Size = New System.Drawing.Size(73, 18)
        Me.rdoMediAutomatic.TabIndex = 10
        Me.rdoMediAutomatic.TabStop = True
        Me.rdoMediAutomatic.Text = "Automatic"
        Me.rdoMediAutomatic.UseVisualStyleBackColor = True
        '
        'TabSS
        '
        Me.TabSS.Controls.Add(Me.Label13)
        Me.TabSS.Controls.Add(Me.txtSSPerc)
        Me.TabSS.Controls.Add(Me.txtSSFixed)
        Me.TabSS.Controls.Add(Me.rdoSSPerc)
        Me.TabSS.Controls.Add(Me.rdoSSFixed)
        Me.TabSS.Controls.Add(Me.rdoSSAutomatic)
        Me.TabSS.Location = New System.Drawing.Point(4, 42)
        Me.TabSS.Name = "TabSS"
        Me.TabSS.Size = New System.Drawing.Size(376, 138)
        Me.TabSS.TabIndex = 3
        Me.TabSS.Text = "SS"
        Me.TabSS.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label13.Image = My.Resources.Resources.BlueGradient
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(376, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Social Security"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSSPerc
        '
        Me.txtSSPerc.BackColor = System.Drawing.Color.White
        Me.txtSSPerc.ForeColor = System.Drawing.Color.Black
        Me.txtSSPerc.Location = New System.Drawing.Point(111, 75)
        Me.txtSSPerc.Name = "txtSSPerc"
        Me.txtSSPerc.Size = New System.Drawing.Size(58, 20)
        Me.txtSSPerc.TabIndex = 18
        Me.txtSSPerc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSSFixed
        '
        Me.txtSSFixed.BackColor = System.Drawing.Color.White
        Me.txtSSFixed.ForeColor = System.Drawing.Color.Black
        Me.txtSSFixed.Location = New System.Drawing.Point(111, 53)
        Me.txtSSFixed.Name = "txtSSFixed"
        Me.txtSSFixed.Size = New System.Drawing.Size(58, 20)
        Me.txtSSFixed.TabIndex = 16
        Me.txtSSFixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoSSPerc
        '
        Me.rdoSSPerc.AutoSize = True
        Me.rdoSSPerc.ForeColor = System.Drawing.Color.Black
        Me.rdoSSPerc.Location = New System.Drawing.Point(175, 78)
        Me.rdoSSPerc.Name = "rdoSSPerc"
        Me.rdoSSPerc.Size = New System.Drawing.Size(81, 18)
        Me.rdoSSPerc.TabIndex = 19
        Me.rdoSSPerc.TabStop = True
        Me.rdoSSPerc.Text = "% of Gross"
        Me.rdoSSPerc.UseVisualStyleBackColor = True
        '
        'rdoSSFixed
        '
        Me.rdoSSFixed.AutoSize = True
        Me.rdoSSFixed.ForeColor = System.Drawing.Color.Black
        Me.rdoSSFixed.Location = New System.Drawing.Point(175, 53)
        Me.rdoSSFixed.Name = "rdoSSFixed"
        Me.rdoSSFixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoSSFixed.TabIndex = 17
        Me.rdoSSFixed.TabStop = True
        Me.rdoSSFixed.Text = "Fixed Amount"
        Me.rdoSSFixed.UseVisualStyleBackColor = True
        '
        'rdoSSAutomatic
        '
        Me.rdoSSAutomatic.AutoSize = True
        Me.rdoSSAutomatic.Checked = True
        Me.rdoSSAutomatic.ForeColor = System.Drawing.Color.Black
        Me.rdoSSAutomatic.Location = New System.Drawing.Point(175, 28)
        Me.rdoSSAutomatic.Name = "rdoSSAutomatic"
        Me.rdoSSAutomatic.Size = New System.Drawing.Size(73, 18)
        Me.rdoSSAutomatic.TabIndex = 15
        Me.rdoSSAutomatic.TabStop = True
        Me.rdoSSAutomatic.Text = "Automatic"
        Me.rdoSSAutomatic.UseVisualStyleBackColor = True
        '
        'TabOther1
        '
        Me.TabOther1.Controls.Add(Me.Label14)
        Me.TabOther1.Controls.Add(Me.Label1)
        Me.TabOther1.Controls.Add(Me.txtD1Title)
        Me.TabOther1.Controls.Add(Me.txtD1Perc)
        Me.TabOther1.Controls.Add(Me.txtD1Fixed)
        Me.TabOther1.Controls.Add(Me.rdoD1Perc)
        Me.TabOther1.Controls.Add(Me.rdoD1Fixed)
        Me.TabOther1.Location = New System.Drawing.Point(4, 42)
        Me.TabOther1.Name = "TabOther1"
        Me.TabOther1.Size = New System.Drawing.Size(376, 138)
        Me.TabOther1.TabIndex = 4
        Me.TabOther1.Text = "Other 1"
        Me.TabOther1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label14.Image = My.Resources.Resources.BlueGradient
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(376, 17)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Other Deduction 1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(65, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Deduction Title"
        '
        'txtD1Title
        '
        Me.txtD1Title.BackColor = System.Drawing.Color.White
        Me.txtD1Title.ForeColor = System.Drawing.Color.Black
        Me.txtD1Title.Location = New System.Drawing.Point(156, 29)
        Me.txtD1Title.MaxLength = 15
        Me.txtD1Title.Name = "txtD1Title"
        Me.txtD1Title.Size = New System.Drawing.Size(125, 20)
        Me.txtD1Title.TabIndex = 20
        '
        'txtD1Perc
        '
        Me.txtD1Perc.BackColor = System.Drawing.Color.White
        Me.txtD1Perc.ForeColor = System.Drawing.Color.Black
        Me.txtD1Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtD1Perc.Name = "txtD1Perc"
        Me.txtD1Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtD1Perc.TabIndex = 23
        Me.txtD1Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD1Fixed
        '
        Me.txtD1Fixed.BackColor = System.Drawing.Color.White
        Me.txtD1Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtD1Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtD1Fixed.Name = "txtD1Fixed"
        Me.txtD1Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtD1Fixed.TabIndex = 21
        Me.txtD1Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoD1Perc
        '
        Me.rdoD1Perc.AutoSize = True
        Me.rdoD1Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoD1Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoD1Perc.Name = "rdoD1Perc"
        Me.rdoD1Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoD1Perc.TabIndex = 24
        Me.rdoD1Perc.Text = "% of Gross"
        Me.rdoD1Perc.UseVisualStyleBackColor = True
        '
        'rdoD1Fixed
        '
        Me.rdoD1Fixed.AutoSize = True
        Me.rdoD1Fixed.Checked = True
        Me.rdoD1Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoD1Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoD1Fixed.Name = "rdoD1Fixed"
        Me.rdoD1Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoD1Fixed.TabIndex = 22
        Me.rdoD1Fixed.TabStop = True
        Me.rdoD1Fixed.Text = "Fixed Amount"
        Me.rdoD1Fixed.UseVisualStyleBackColor = True
        '
        'TabOther2
        '
        Me.TabOther2.Controls.Add(Me.Label15)
        Me.TabOther2.Controls.Add(Me.Label2)
        Me.TabOther2.Controls.Add(Me.txtD2Title)
        Me.TabOther2.Controls.Add(Me.txtD2Perc)
        Me.TabOther2.Controls.Add(Me.txtD2Fixed)
        Me.TabOther2.Controls.Add(Me.rdoD2Perc)
        Me.TabOther2.Controls.Add(Me.rdoD2Fixed)
        Me.TabOther2.Location = New System.Drawing.Point(4, 42)
        Me.TabOther2.Name = "TabOther2"
        Me.TabOther2.Size = New System.Drawing.Size(376, 138)
        Me.TabOther2.TabIndex = 5
        Me.TabOther2.Text = "Other 2"
        Me.TabOther2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label15.Image = My.Resources.Resources.BlueGradient
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(376, 17)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Other Deduction 2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(65, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 14)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Deduction Title"
        '
        'txtD2Title
        '
        Me.txtD2Title.BackColor = System.Drawing.Color.White
        Me.txtD2Title.ForeColor = System.Drawing.Color.Black
        Me.txtD2Title.Location = New System.Drawing.Point(156, 29)
        Me.txtD2Title.MaxLength = 15
        Me.txtD2Title.Name = "txtD2Title"
        Me.txtD2Title.Size = New System.Drawing.Size(125, 20)
        Me.txtD2Title.TabIndex = 25
        '
        'txtD2Perc
        '
        Me.txtD2Perc.BackColor = System.Drawing.Color.White
        Me.txtD2Perc.ForeColor = System.Drawing.Color.Black
        Me.txtD2Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtD2Perc.Name = "txtD2Perc"
        Me.txtD2Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtD2Perc.TabIndex = 28
        Me.txtD2Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD2Fixed
        '
        Me.txtD2Fixed.BackColor = System.Drawing.Color.White
        Me.txtD2Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtD2Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtD2Fixed.Name = "txtD2Fixed"
        Me.txtD2Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtD2Fixed.TabIndex = 26
        Me.txtD2Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoD2Perc
        '
        Me.rdoD2Perc.AutoSize = True
        Me.rdoD2Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoD2Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoD2Perc.Name = "rdoD2Perc"
        Me.rdoD2Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoD2Perc.TabIndex = 29
        Me.rdoD2Perc.Text = "% of Gross"
        Me.rdoD2Perc.UseVisualStyleBackColor = True
        '
        'rdoD2Fixed
        '
        Me.rdoD2Fixed.AutoSize = True
        Me.rdoD2Fixed.Checked = True
        Me.rdoD2Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoD2Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoD2Fixed.Name = "rdoD2Fixed"
        Me.rdoD2Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoD2Fixed.TabIndex = 27
        Me.rdoD2Fixed.TabStop = True
        Me.rdoD2Fixed.Text = "Fixed Amount"
        Me.rdoD2Fixed.UseVisualStyleBackColor = True
        '
        'TabOther3
        '
        Me.TabOther3.Controls.Add(Me.Label16)
        Me.TabOther3.Controls.Add(Me.Label3)
        Me.TabOther3.Controls.Add(Me.txtD3Title)
        Me.TabOther3.Controls.Add(Me.txtD3Perc)
        Me.TabOther3.Controls.Add(Me.txtD3Fixed)
        Me.TabOther3.Controls.Add(Me.rdoD3Perc)
        Me.TabOther3.Controls.Add(Me.rdoD3Fixed)
        Me.TabOther3.Location = New System.Drawing.Point(4, 42)
        Me.TabOther3.Name = "TabOther3"
        Me.TabOther3.Size = New System.Drawing.Size(376, 138)
        Me.TabOther3.TabIndex = 6
        Me.TabOther3.Text = "Other 3"
        Me.TabOther3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label16.Image = My.Resources.Resources.BlueGradient
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(376, 17)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Other Deduction 3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(65, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 14)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Deduction Title"
        '
        'txtD3Title
        '
        Me.txtD3Title.BackColor = System.Drawing.Color.White
        Me.txtD3Title.ForeColor = System.Drawing.Color.Black
        Me.txtD3Title.Location = New System.Drawing.Point(156, 29)
        Me.txtD3Title.MaxLength = 15
        Me.txtD3Title.Name = "txtD3Title"
        Me.txtD3Title.Size = New System.Drawing.Size(125, 20)
        Me.txtD3Title.TabIndex = 30
        '
        'txtD3Perc
        '
        Me.txtD3Perc.BackColor = System.Drawing.Color.White
        Me.txtD3Perc.ForeColor = System.Drawing.Color.Black
        Me.txtD3Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtD3Perc.Name = "txtD3Perc"
        Me.txtD3Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtD3Perc.TabIndex = 33
        Me.txtD3Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD3Fixed
        '
        Me.txtD3Fixed.BackColor = System.Drawing.Color.White
        Me.txtD3Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtD3Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtD3Fixed.Name = "txtD3Fixed"
        Me.txtD3Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtD3Fixed.TabIndex = 31
        Me.txtD3Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoD3Perc
        '
        Me.rdoD3Perc.AutoSize = True
        Me.rdoD3Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoD3Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoD3Perc.Name = "rdoD3Perc"
        Me.rdoD3Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoD3Perc.TabIndex = 34
        Me.rdoD3Perc.Text = "% of Gross"
        Me.rdoD3Perc.UseVisualStyleBackColor = True
        '
        'rdoD3Fixed
        '
        Me.rdoD3Fixed.AutoSize = True
        Me.rdoD3Fixed.Checked = True
        Me.rdoD3Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoD3Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoD3Fixed.Name = "rdoD3Fixed"
        Me.rdoD3Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoD3Fixed.TabIndex = 32
        Me.rdoD3Fixed.TabStop = True
        Me.rdoD3Fixed.Text = "Fixed Amount"
        Me.rdoD3Fixed.UseVisualStyleBackColor = True
        '
        'TabOther4
        '
        Me.TabOther4.Controls.Add(Me.Label17)
        Me.TabOther4.Controls.Add(Me.Label4)
        Me.TabOther4.Controls.Add(Me.txtD4Title)
        Me.TabOther4.Controls.Add(Me.txtD4Perc)
        Me.TabOther4.Controls.Add(Me.txtD4Fixed)
        Me.TabOther4.Controls.Add(Me.rdoD4Perc)
        Me.TabOther4.Controls.Add(Me.rdoD4Fixed)
        Me.TabOther4.Location = New System.Drawing.Point(4, 42)
        Me.TabOther4.Name = "TabOther4"
        Me.TabOther4.Size = New System.Drawing.Size(376, 138)
        Me.TabOther4.TabIndex = 7
        Me.TabOther4.Text = "Other 4"
        Me.TabOther4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label17.Image = My.Resources.Resources.BlueGradient
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(376, 17)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Other Deduction 4"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(65, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 14)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Deduction Title"
        '
        'txtD4Title
        '
        Me.txtD4Title.BackColor = System.Drawing.Color.White
        Me.txtD4Title.ForeColor = System.Drawing.Color.Black
        Me.txtD4Title.Location = New System.Drawing.Point(156, 29)
        Me.txtD4Title.MaxLength = 15
        Me.txtD4Title.Name = "txtD4Title"
        Me.txtD4Title.Size = New System.Drawing.Size(125, 20)
        Me.txtD4Title.TabIndex = 35
        '
        'txtD4Perc
        '
        Me.txtD4Perc.BackColor = System.Drawing.Color.White
        Me.txtD4Perc.ForeColor = System.Drawing.Color.Black
        Me.txtD4Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtD4Perc.Name = "txtD4Perc"
        Me.txtD4Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtD4Perc.TabIndex = 38
        Me.txtD4Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD4Fixed
        '
        Me.txtD4Fixed.BackColor = System.Drawing.Color.White
        Me.txtD4Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtD4Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtD4Fixed.Name = "txtD4Fixed"
        Me.txtD4Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtD4Fixed.TabIndex = 36
        Me.txtD4Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoD4Perc
        '
        Me.rdoD4Perc.AutoSize = True
        Me.rdoD4Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoD4Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoD4Perc.Name = "rdoD4Perc"
        Me.rdoD4Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoD4Perc.TabIndex = 39
        Me.rdoD4Perc.Text = "% of Gross"
        Me.rdoD4Perc.UseVisualStyleBackColor = True
        '
        'rdoD4Fixed
        '
        Me.rdoD4Fixed.AutoSize = True
        Me.rdoD4Fixed.Checked = True
        Me.rdoD4Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoD4Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoD4Fixed.Name = "rdoD4Fixed"
        Me.rdoD4Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoD4Fixed.TabIndex = 37
        Me.rdoD4Fixed.TabStop = True
        Me.rdoD4Fixed.Text = "Fixed Amount"
        Me.rdoD4Fixed.UseVisualStyleBackColor = True
        '
        'TabPreTax1
        '
        Me.TabPreTax1.Controls.Add(Me.GroupBox1)
        Me.TabPreTax1.Controls.Add(Me.Label18)
        Me.TabPreTax1.Controls.Add(Me.Label5)
        Me.TabPreTax1.Controls.Add(Me.txtP1Title)
        Me.TabPreTax1.Controls.Add(Me.txtP1Perc)
        Me.TabPreTax1.Controls.Add(Me.txtP1Fixed)
        Me.TabPreTax1.Controls.Add(Me.rdoP1Perc)
        Me.TabPreTax1.Controls.Add(Me.rdoP1Fixed)
        Me.TabPreTax1.Location = New System.Drawing.Point(4, 42)
        Me.TabPreTax1.Name = "TabPreTax1"
        Me.TabPreTax1.Size = New System.Drawing.Size(376, 138)
        Me.TabPreTax1.TabIndex = 8
        Me.TabPreTax1.Text = "Pre Tax 1"
        Me.TabPreTax1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkP1SSMedTaxable)
        Me.GroupBox1.Controls.Add(Me.chkP1StateTaxable)
        Me.GroupBox1.Controls.Add(Me.chkP1FedTaxable)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(358, 38)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Subject to "
        '
        'chkP1SSMedTaxable
        '
        Me.chkP1SSMedTaxable.AutoSize = True
        Me.chkP1SSMedTaxable.Location = New System.Drawing.Point(224, 14)
        Me.chkP1SSMedTaxable.Name = "chkP1SSMedTaxable"
        Me.chkP1SSMedTaxable.Size = New System.Drawing.Size(129, 18)
        Me.chkP1SSMedTaxable.TabIndex = 2
        Me.chkP1SSMedTaxable.Text = "SS and Medicare Tax"
        Me.chkP1SSMedTaxable.UseVisualStyleBackColor = True
        '
        'chkP1StateTaxable
        '
        Me.chkP1StateTaxable.AutoSize = True
        Me.chkP1StateTaxable.Location = New System.Drawing.Point(149, 14)
        Me.chkP1StateTaxable.Name = "chkP1StateTaxable"
        Me.chkP1StateTaxable.Size = New System.Drawing.Size(72, 18)
        Me.chkP1StateTaxable.TabIndex = 1
        Me.chkP1StateTaxable.Text = "State Tax"
        Me.chkP1StateTaxable.UseVisualStyleBackColor = True
        '
        'chkP1FedTaxable
        '
        Me.chkP1FedTaxable.AutoSize = True
        Me.chkP1FedTaxable.Location = New System.Drawing.Point(63, 14)
        Me.chkP1FedTaxable.Name = "chkP1FedTaxable"
        Me.chkP1FedTaxable.Size = New System.Drawing.Size(83, 18)
        Me.chkP1FedTaxable.TabIndex = 0
        Me.chkP1FedTaxable.Text = "Federal Tax"
        Me.chkP1FedTaxable.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label18.Image = My.Resources.Resources.BlueGradient
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(376, 17)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "Pre Tax Deduction 1"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(65, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 14)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Deduction Title"
        '
        'txtP1Title
        '
        Me.txtP1Title.BackColor = System.Drawing.Color.White
        Me.txtP1Title.ForeColor = System.Drawing.Color.Black
        Me.txtP1Title.Location = New System.Drawing.Point(156, 29)
        Me.txtP1Title.MaxLength = 15
        Me.txtP1Title.Name = "txtP1Title"
        Me.txtP1Title.Size = New System.Drawing.Size(125, 20)
        Me.txtP1Title.TabIndex = 40
        '
        'txtP1Perc
        '
        Me.txtP1Perc.AcceptsReturn = True
        Me.txtP1Perc.BackColor = System.Drawing.Color.White
        Me.txtP1Perc.ForeColor = System.Drawing.Color.Black
        Me.txtP1Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtP1Perc.Name = "txtP1Perc"
        Me.txtP1Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtP1Perc.TabIndex = 43
        Me.txtP1Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP1Fixed
        '
        Me.txtP1Fixed.BackColor = System.Drawing.Color.White
        Me.txtP1Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtP1Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtP1Fixed.Name = "txtP1Fixed"
        Me.txtP1Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtP1Fixed.TabIndex = 41
        Me.txtP1Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoP1Perc
        '
        Me.rdoP1Perc.AutoSize = True
        Me.rdoP1Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoP1Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoP1Perc.Name = "rdoP1Perc"
        Me.rdoP1Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoP1Perc.TabIndex = 44
        Me.rdoP1Perc.Text = "% of Gross"
        Me.rdoP1Perc.UseVisualStyleBackColor = True
        '
        'rdoP1Fixed
        '
        Me.rdoP1Fixed.AutoSize = True
        Me.rdoP1Fixed.Checked = True
        Me.rdoP1Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoP1Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoP1Fixed.Name = "rdoP1Fixed"
        Me.rdoP1Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoP1Fixed.TabIndex = 42
        Me.rdoP1Fixed.TabStop = True
        Me.rdoP1Fixed.Text = "Fixed Amount"
        Me.rdoP1Fixed.UseVisualStyleBackColor = True
        '
        'TabPreTax2
        '
        Me.TabPreTax2.Controls.Add(Me.GroupBox2)
        Me.TabPreTax2.Controls.Add(Me.Label19)
        Me.TabPreTax2.Controls.Add(Me.Label6)
        Me.TabPreTax2.Controls.Add(Me.txtP2Title)
        Me.TabPreTax2.Controls.Add(Me.txtP2Perc)
        Me.TabPreTax2.Controls.Add(Me.txtP2Fixed)
        Me.TabPreTax2.Controls.Add(Me.rdoP2Perc)
        Me.TabPreTax2.Controls.Add(Me.rdoP2Fixed)
        Me.TabPreTax2.Location = New System.Drawing.Point(4, 42)
        Me.TabPreTax2.Name = "TabPreTax2"
        Me.TabPreTax2.Size = New System.Drawing.Size(376, 138)
        Me.TabPreTax2.TabIndex = 9
        Me.TabPreTax2.Text = "Pre Tax 2"
        Me.TabPreTax2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkP2SSMedTaxable)
        Me.GroupBox2.Controls.Add(Me.chkP2StateTaxable)
        Me.GroupBox2.Controls.Add(Me.chkP2FedTaxable)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(358, 38)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Subject to "
        '
        'chkP2SSMedTaxable
        '
        Me.chkP2SSMedTaxable.AutoSize = True
        Me.chkP2SSMedTaxable.Location = New System.Drawing.Point(224, 14)
        Me.chkP2SSMedTaxable.Name = "chkP2SSMedTaxable"
        Me.chkP2SSMedTaxable.Size = New System.Drawing.Size(129, 18)
        Me.chkP2SSMedTaxable.TabIndex = 2
        Me.chkP2SSMedTaxable.Text = "SS and Medicare Tax"
        Me.chkP2SSMedTaxable.UseVisualStyleBackColor = True
        '
        'chkP2StateTaxable
        '
        Me.chkP2StateTaxable.AutoSize = True
        Me.chkP2StateTaxable.Location = New System.Drawing.Point(149, 14)
        Me.chkP2StateTaxable.Name = "chkP2StateTaxable"
        Me.chkP2StateTaxable.Size = New System.Drawing.Size(72, 18)
        Me.chkP2StateTaxable.TabIndex = 1
        Me.chkP2StateTaxable.Text = "State Tax"
        Me.chkP2StateTaxable.UseVisualStyleBackColor = True
        '
        'chkP2FedTaxable
        '
        Me.chkP2FedTaxable.AutoSize = True
        Me.chkP2FedTaxable.Location = New System.Drawing.Point(63, 14)
        Me.chkP2FedTaxable.Name = "chkP2FedTaxable"
        Me.chkP2FedTaxable.Size = New System.Drawing.Size(83, 18)
        Me.chkP2FedTaxable.TabIndex = 0
        Me.chkP2FedTaxable.Text = "Federal Tax"
        Me.chkP2FedTaxable.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label19.Image = My.Resources.Resources.BlueGradient
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(376, 17)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Pre Tax Deduction 2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(65, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 14)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Deduction Title"
        '
        'txtP2Title
        '
        Me.txtP2Title.BackColor = System.Drawing.Color.White
        Me.txtP2Title.ForeColor = System.Drawing.Color.Black
        Me.txtP2Title.Location = New System.Drawing.Point(156, 29)
        Me.txtP2Title.MaxLength = 15
        Me.txtP2Title.Name = "txtP2Title"
        Me.txtP2Title.Size = New System.Drawing.Size(125, 20)
        Me.txtP2Title.TabIndex = 45
        '
        'txtP2Perc
        '
        Me.txtP2Perc.BackColor = System.Drawing.Color.White
        Me.txtP2Perc.ForeColor = System.Drawing.Color.Black
        Me.txtP2Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtP2Perc.Name = "txtP2Perc"
        Me.txtP2Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtP2Perc.TabIndex = 48
        Me.txtP2Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP2Fixed
        '
        Me.txtP2Fixed.BackColor = System.Drawing.Color.White
        Me.txtP2Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtP2Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtP2Fixed.Name = "txtP2Fixed"
        Me.txtP2Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtP2Fixed.TabIndex = 46
        Me.txtP2Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoP2Perc
        '
        Me.rdoP2Perc.AutoSize = True
        Me.rdoP2Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoP2Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoP2Perc.Name = "rdoP2Perc"
        Me.rdoP2Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoP2Perc.TabIndex = 49
        Me.rdoP2Perc.Text = "% of Gross"
        Me.rdoP2Perc.UseVisualStyleBackColor = True
        '
        'rdoP2Fixed
        '
        Me.rdoP2Fixed.AutoSize = True
        Me.rdoP2Fixed.Checked = True
        Me.rdoP2Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoP2Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoP2Fixed.Name = "rdoP2Fixed"
        Me.rdoP2Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoP2Fixed.TabIndex = 47
        Me.rdoP2Fixed.TabStop = True
        Me.rdoP2Fixed.Text = "Fixed Amount"
        Me.rdoP2Fixed.UseVisualStyleBackColor = True
        '
        'TabPreTax3
        '
        Me.TabPreTax3.Controls.Add(Me.GroupBox3)
        Me.TabPreTax3.Controls.Add(Me.Label20)
        Me.TabPreTax3.Controls.Add(Me.Label7)
        Me.TabPreTax3.Controls.Add(Me.txtP3Title)
        Me.TabPreTax3.Controls.Add(Me.txtP3Perc)
        Me.TabPreTax3.Controls.Add(Me.txtP3Fixed)
        Me.TabPreTax3.Controls.Add(Me.rdoP3Perc)
        Me.TabPreTax3.Controls.Add(Me.rdoP3Fixed)
        Me.TabPreTax3.Location = New System.Drawing.Point(4, 42)
        Me.TabPreTax3.Name = "TabPreTax3"
        Me.TabPreTax3.Size = New System.Drawing.Size(376, 138)
        Me.TabPreTax3.TabIndex = 10
        Me.TabPreTax3.Text = "Pre Tax 3"
        Me.TabPreTax3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkP3SSMedTaxable)
        Me.GroupBox3.Controls.Add(Me.chkP3StateTaxable)
        Me.GroupBox3.Controls.Add(Me.chkP3FedTaxable)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(358, 38)
        Me.GroupBox3.TabIndex = 56
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Subject to "
        '
        'chkP3SSMedTaxable
        '
        Me.chkP3SSMedTaxable.AutoSize = True
        Me.chkP3SSMedTaxable.Location = New System.Drawing.Point(224, 14)
        Me.chkP3SSMedTaxable.Name = "chkP3SSMedTaxable"
        Me.chkP3SSMedTaxable.Size = New System.Drawing.Size(129, 18)
        Me.chkP3SSMedTaxable.TabIndex = 2
        Me.chkP3SSMedTaxable.Text = "SS and Medicare Tax"
        Me.chkP3SSMedTaxable.UseVisualStyleBackColor = True
        '
        'chkP3StateTaxable
        '
        Me.chkP3StateTaxable.AutoSize = True
        Me.chkP3StateTaxable.Location = New System.Drawing.Point(149, 14)
        Me.chkP3StateTaxable.Name = "chkP3StateTaxable"
        Me.chkP3StateTaxable.Size = New System.Drawing.Size(72, 18)
        Me.chkP3StateTaxable.TabIndex = 1
        Me.chkP3StateTaxable.Text = "State Tax"
        Me.chkP3StateTaxable.UseVisualStyleBackColor = True
        '
        'chkP3FedTaxable
        '
        Me.chkP3FedTaxable.AutoSize = True
        Me.chkP3FedTaxable.Location = New System.Drawing.Point(63, 14)
        Me.chkP3FedTaxable.Name = "chkP3FedTaxable"
        Me.chkP3FedTaxable.Size = New System.Drawing.Size(83, 18)
        Me.chkP3FedTaxable.TabIndex = 0
        Me.chkP3FedTaxable.Text = "Federal Tax"
        Me.chkP3FedTaxable.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label20.Image = My.Resources.Resources.BlueGradient
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(376, 17)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Pre Tax Deduction 3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(65, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 14)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Deduction Title"
        '
        'txtP3Title
        '
        Me.txtP3Title.BackColor = System.Drawing.Color.White
        Me.txtP3Title.ForeColor = System.Drawing.Color.Black
        Me.txtP3Title.Location = New System.Drawing.Point(156, 29)
        Me.txtP3Title.MaxLength = 15
        Me.txtP3Title.Name = "txtP3Title"
        Me.txtP3Title.Size = New System.Drawing.Size(125, 20)
        Me.txtP3Title.TabIndex = 50
        '
        'txtP3Perc
        '
        Me.txtP3Perc.BackColor = System.Drawing.Color.White
        Me.txtP3Perc.ForeColor = System.Drawing.Color.Black
        Me.txtP3Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtP3Perc.Name = "txtP3Perc"
        Me.txtP3Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtP3Perc.TabIndex = 53
        Me.txtP3Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP3Fixed
        '
        Me.txtP3Fixed.BackColor = System.Drawing.Color.White
        Me.txtP3Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtP3Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtP3Fixed.Name = "txtP3Fixed"
        Me.txtP3Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtP3Fixed.TabIndex = 51
        Me.txtP3Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoP3Perc
        '
        Me.rdoP3Perc.AutoSize = True
        Me.rdoP3Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoP3Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoP3Perc.Name = "rdoP3Perc"
        Me.rdoP3Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoP3Perc.TabIndex = 54
        Me.rdoP3Perc.Text = "% of Gross"
        Me.rdoP3Perc.UseVisualStyleBackColor = True
        '
        'rdoP3Fixed
        '
        Me.rdoP3Fixed.AutoSize = True
        Me.rdoP3Fixed.Checked = True
        Me.rdoP3Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoP3Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoP3Fixed.Name = "rdoP3Fixed"
        Me.rdoP3Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoP3Fixed.TabIndex = 52
        Me.rdoP3Fixed.TabStop = True
        Me.rdoP3Fixed.Text = "Fixed Amount"
        Me.rdoP3Fixed.UseVisualStyleBackColor = True
        '
        'TabPreTax4
        '
        Me.TabPreTax4.Controls.Add(Me.GroupBox4)
        Me.TabPreTax4.Controls.Add(Me.Label21)
        Me.TabPreTax4.Controls.Add(Me.Label8)
        Me.TabPreTax4.Controls.Add(Me.txtP4Title)
        Me.TabPreTax4.Controls.Add(Me.txtP4Perc)
        Me.TabPreTax4.Controls.Add(Me.txtP4Fixed)
        Me.TabPreTax4.Controls.Add(Me.rdoP4Perc)
        Me.TabPreTax4.Controls.Add(Me.rdoP4Fixed)
        Me.TabPreTax4.Location = New System.Drawing.Point(4, 42)
        Me.TabPreTax4.Name = "TabPreTax4"
        Me.TabPreTax4.Size = New System.Drawing.Size(376, 138)
        Me.TabPreTax4.TabIndex = 11
        Me.TabPreTax4.Text = "Pre Tax 4"
        Me.TabPreTax4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkP4SSMedTaxable)
        Me.GroupBox4.Controls.Add(Me.chkP4StateTaxable)
        Me.GroupBox4.Controls.Add(Me.chkP4FedTaxable)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 94)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(358, 38)
        Me.GroupBox4.TabIndex = 61
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Subject to "
        '
        'chkP4SSMedTaxable
        '
        Me.chkP4SSMedTaxable.AutoSize = True
        Me.chkP4SSMedTaxable.Location = New System.Drawing.Point(224, 14)
        Me.chkP4SSMedTaxable.Name = "chkP4SSMedTaxable"
        Me.chkP4SSMedTaxable.Size = New System.Drawing.Size(129, 18)
        Me.chkP4SSMedTaxable.TabIndex = 2
        Me.chkP4SSMedTaxable.Text = "SS and Medicare Tax"
        Me.chkP4SSMedTaxable.UseVisualStyleBackColor = True
        '
        'chkP4StateTaxable
        '
        Me.chkP4StateTaxable.AutoSize = True
        Me.chkP4StateTaxable.Location = New System.Drawing.Point(149, 14)
        Me.chkP4StateTaxable.Name = "chkP4StateTaxable"
        Me.chkP4StateTaxable.Size = New System.Drawing.Size(72, 18)
        Me.chkP4StateTaxable.TabIndex = 1
        Me.chkP4StateTaxable.Text = "State Tax"
        Me.chkP4StateTaxable.UseVisualStyleBackColor = True
        '
        'chkP4FedTaxable
        '
        Me.chkP4FedTaxable.AutoSize = True
        Me.chkP4FedTaxable.Location = New System.Drawing.Point(63, 14)
        Me.chkP4FedTaxable.Name = "chkP4FedTaxable"
        Me.chkP4FedTaxable.Size = New System.Drawing.Size(83, 18)
        Me.chkP4FedTaxable.TabIndex = 0
        Me.chkP4FedTaxable.Text = "Federal Tax"
        Me.chkP4FedTaxable.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label21.Image = My.Resources.Resources.BlueGradient
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(376, 17)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "Pre Tax Deduction 4"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(65, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 14)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Deduction Title"
        '
        'txtP4Title
        '
        Me.txtP4Title.BackColor = System.Drawing.Color.White
        Me.txtP4Title.ForeColor = System.Drawing.Color.Black
        Me.txtP4Title.Location = New System.Drawing.Point(156, 29)
        Me.txtP4Title.MaxLength = 15
        Me.txtP4Title.Name = "txtP4Title"
        Me.txtP4Title.Size = New System.Drawing.Size(125, 20)
        Me.txtP4Title.TabIndex = 55
        '
        'txtP4Perc
        '
        Me.txtP4Perc.BackColor = System.Drawing.Color.White
        Me.txtP4Perc.ForeColor = System.Drawing.Color.Black
        Me.txtP4Perc.Location = New System.Drawing.Point(156, 74)
        Me.txtP4Perc.Name = "txtP4Perc"
        Me.txtP4Perc.Size = New System.Drawing.Size(58, 20)
        Me.txtP4Perc.TabIndex = 58
        Me.txtP4Perc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP4Fixed
        '
        Me.txtP4Fixed.BackColor = System.Drawing.Color.White
        Me.txtP4Fixed.ForeColor = System.Drawing.Color.Black
        Me.txtP4Fixed.Location = New System.Drawing.Point(156, 52)
        Me.txtP4Fixed.Name = "txtP4Fixed"
        Me.txtP4Fixed.Size = New System.Drawing.Size(58, 20)
        Me.txtP4Fixed.TabIndex = 56
        Me.txtP4Fixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoP4Perc
        '
        Me.rdoP4Perc.AutoSize = True
        Me.rdoP4Perc.ForeColor = System.Drawing.Color.Black
        Me.rdoP4Perc.Location = New System.Drawing.Point(220, 77)
        Me.rdoP4Perc.Name = "rdoP4Perc"
        Me.rdoP4Perc.Size = New System.Drawing.Size(81, 18)
        Me.rdoP4Perc.TabIndex = 59
        Me.rdoP4Perc.Text = "% of Gross"
        Me.rdoP4Perc.UseVisualStyleBackColor = True
        '
        'rdoP4Fixed
        '
        Me.rdoP4Fixed.AutoSize = True
        Me.rdoP4Fixed.Checked = True
        Me.rdoP4Fixed.ForeColor = System.Drawing.Color.Black
        Me.rdoP4Fixed.Location = New System.Drawing.Point(220, 52)
        Me.rdoP4Fixed.Name = "rdoP4Fixed"
        Me.rdoP4Fixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoP4Fixed.TabIndex = 57
        Me.rdoP4Fixed.TabStop = True
        Me.rdoP4Fixed.Text = "Fixed Amount"
        Me.rdoP4Fixed.UseVisualStyleBackColor = True
        '
        'TabState
        '
        Me.TabState.Controls.Add(Me.txtStatePerc)
        Me.TabState.Controls.Add(Me.txtStateFixed)
        Me.TabState.Controls.Add(Me.rdoStatePerc)
        Me.TabState.Controls.Add(Me.rdoStateFixed)
        Me.TabState.Controls.Add(Me.rdoStateAutomatic)
        Me.TabState.Controls.Add(Me.Label11)
        Me.TabState.Location = New System.Drawing.Point(4, 42)
        Me.TabState.Name = "TabState"
        Me.TabState.Padding = New System.Windows.Forms.Padding(3)
        Me.TabState.Size = New System.Drawing.Size(376, 138)
        Me.TabState.TabIndex = 1
        Me.TabState.Text = "State"
        Me.TabState.UseVisualStyleBackColor = True
        '
        'txtStatePerc
        '
        Me.txtStatePerc.BackColor = System.Drawing.Color.White
        Me.txtStatePerc.ForeColor = System.Drawing.Color.Black
        Me.txtStatePerc.Location = New System.Drawing.Point(111, 75)
        Me.txtStatePerc.Name = "txtStatePerc"
        Me.txtStatePerc.Size = New System.Drawing.Size(58, 20)
        Me.txtStatePerc.TabIndex = 15
        Me.txtStatePerc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateFixed
        '
        Me.txtStateFixed.BackColor = System.Drawing.Color.White
        Me.txtStateFixed.ForeColor = System.Drawing.Color.Black
        Me.txtStateFixed.Location = New System.Drawing.Point(111, 53)
        Me.txtStateFixed.Name = "txtStateFixed"
        Me.txtStateFixed.Size = New System.Drawing.Size(58, 20)
        Me.txtStateFixed.TabIndex = 14
        Me.txtStateFixed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdoStatePerc
        '
        Me.rdoStatePerc.AutoSize = True
        Me.rdoStatePerc.ForeColor = System.Drawing.Color.Black
        Me.rdoStatePerc.Location = New System.Drawing.Point(175, 78)
        Me.rdoStatePerc.Name = "rdoStatePerc"
        Me.rdoStatePerc.Size = New System.Drawing.Size(81, 18)
        Me.rdoStatePerc.TabIndex = 13
        Me.rdoStatePerc.TabStop = True
        Me.rdoStatePerc.Text = "% of Gross"
        Me.rdoStatePerc.UseVisualStyleBackColor = True
        '
        'rdoStateFixed
        '
        Me.rdoStateFixed.AutoSize = True
        Me.rdoStateFixed.ForeColor = System.Drawing.Color.Black
        Me.rdoStateFixed.Location = New System.Drawing.Point(175, 53)
        Me.rdoStateFixed.Name = "rdoStateFixed"
        Me.rdoStateFixed.Size = New System.Drawing.Size(91, 18)
        Me.rdoStateFixed.TabIndex = 12
        Me.rdoStateFixed.TabStop = True
        Me.rdoStateFixed.Text = "Fixed Amount"
        Me.rdoStateFixed.UseVisualStyleBackColor = True
        '
        'rdoStateAutomatic
        '
        Me.rdoStateAutomatic.AutoSize = True
        Me.rdoStateAutomatic.Checked = True
        Me.rdoStateAutomatic.ForeColor = System.Drawing.Color.Black
        Me.rdoStateAutomatic.Location = New System.Drawing.Point(175, 28)
        Me.rdoStateAutomatic.Name = "rdoStateAutomatic"
        Me.rdoStateAutomatic.Size = New System.Drawing.Size(73, 18)
        Me.rdoStateAutomatic.TabIndex = 11
        Me.rdoStateAutomatic.TabStop = True
        Me.rdoStateAutomatic.Text = "Automatic"
        Me.rdoStateAutomatic.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.Label11.Image = My.Resources.Resources.BlueGradient
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(370, 17)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "State Tax"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Coral
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(4, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 14)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "* Can be overriden per individual employee"
        '
        'btnCancel
        '
        Me.btnCancel.Image = My.Resources.Resources.Cancel
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(228, 189)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(306, 189)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'formOverrides
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(393, 214)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "formOverrides"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tax Calculations (Defaults for All Employees)*"
        Me.TabControl1.ResumeLayout(False)
        Me.TabFed.ResumeLayout(False)
        Me.TabFed.PerformLayout()
        Me.TabMedi.ResumeLayout(False)
        Me.TabMedi.PerformLayout()
        Me.TabSS.ResumeLayout(False)
        Me.TabSS.PerformLayout()
        Me.TabOther1.ResumeLayout(False)
        Me.TabOther1.PerformLayout()
        Me.TabOther2.ResumeLayout(False)
        Me.TabOther2.PerformLayout()
        Me.TabOther3.ResumeLayout(False)
        Me.TabOther3.PerformLayout()
        Me.TabOther4.ResumeLayout(False)
        Me.TabOther4.PerformLayout()
        Me.TabPreTax1.ResumeLayout(False)
        Me.TabPreTax1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPreTax2.ResumeLayout(False)
        Me.TabPreTax2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPreTax3.ResumeLayout(False)
        Me.TabPreTax3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPreTax4.ResumeLayout(False)
        Me.TabPreTax4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabState.ResumeLayout(False)
        Me.TabState.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
