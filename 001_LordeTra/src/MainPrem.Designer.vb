<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MainPrem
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainPrem))
        Me.EmployeesDataGridView = New System.Windows.Forms.DataGridView()
        Me.EmpName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpCity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpZip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpHomePhone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmpCellPhone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnDeleteEmployee = New System.Windows.Forms.ToolStripButton()
        Me.btnNewEmployee = New System.Windows.Forms.ToolStripButton()
        Me.btnEmployeeDetail = New System.Windows.Forms.ToolStripButton()
        Me.btnEmployeeSettings = New System.Windows.Forms.ToolStripButton()
        Me.btnEmployeeDocs = New System.Windows.Forms.ToolStripButton()
        Me.btnNewEvent = New System.Windows.Forms.ToolStripButton()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LordeTraDataSet = New LordeTra.LordeTraDataSet()
        Me.PanelEmplDetail = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabUpcomingEvents = New System.Windows.Forms.TabPage()
        Me.ListViewEvents = New System.Windows.Forms.ListView()
        Me.EventDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EventDesc = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuEvents = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddAnEventMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyEventMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteEventMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeEventsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteEmployeePastEventsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteEmployeeComingEventsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabEventHistory = New System.Windows.Forms.TabPage()
        Me.ListViewPastEvents = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.PictureBoxEmp = New System.Windows.Forms.PictureBox()
        Me.ContextMenuEmpPicture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectEmpPictureMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveEmpPictureMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisableEmployeePircturesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitterEmpPicture = New System.Windows.Forms.Splitter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNewEmp = New System.Windows.Forms.ToolStripButton()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDeleteEmp = New System.Windows.Forms.ToolStripButton()
        Me.btnEmpDetail = New System.Windows.Forms.ToolStripButton()
        Me.btnEmpSettings = New System.Windows.Forms.ToolStripButton()
        Me.btnEmpDocs = New System.Windows.Forms.ToolStripButton()
        Me.btnEnableEmpPictures = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.WagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LordeTraDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WagesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.WagesTableAdapter()
        Me.EmployeesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter()
        Me.EventsTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.EventsTableAdapter()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEmplDetail.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabUpcomingEvents.SuspendLayout()
        Me.ContextMenuEvents.SuspendLayout()
        Me.TabEventHistory.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        CType(Me.PictureBoxEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuEmpPicture.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LordeTraDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmployeesDataGridView
        '
        Me.EmployeesDataGridView.AllowUserToAddRows = False
        Me.EmployeesDataGridView.AllowUserToDeleteRows = False
        Me.EmployeesDataGridView.AllowUserToOrderColumns = True
        Me.EmployeesDataGridView.AllowUserToResizeRows = False
        Me.EmployeesDataGridView.AutoGenerateColumns = False
        Me.EmployeesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.EmployeesDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.EmployeesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EmployeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmpName, Me.EmpTitle, Me.EmpAddress, Me.EmpCity, Me.EmpState, Me.EmpZip, Me.EmpHomePhone, Me.EmpCellPhone})
        Me.EmployeesDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.EmployeesDataGridView.DataSource = Me.EmployeesBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EmployeesDataGridView.DefaultCellStyle = DataGridViewCellStyle14
        Me.EmployeesDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.EmployeesDataGridView.EnableHeadersVisualStyles = False
        Me.EmployeesDataGridView.GridColor = System.Drawing.Color.GhostWhite
        Me.HelpProvider1.SetHelpString(Me.EmployeesDataGridView, "List of your current (or former) employees. Make a selection to view or modify an" & _
                " employee's information.")
        Me.EmployeesDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.EmployeesDataGridView.MultiSelect = False
        Me.EmployeesDataGridView.Name = "EmployeesDataGridView"
        Me.EmployeesDataGridView.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.GhostWhite
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Blue
        Me.EmployeesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.EmployeesDataGridView.RowTemplate.ReadOnly = True
        Me.EmployeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HelpProvider1.SetShowHelp(Me.EmployeesDataGridView, True)
        Me.EmployeesDataGridView.Size = New System.Drawing.Size(552, 321)
        Me.EmployeesDataGridView.TabIndex = 0
        Me.EmployeesDataGridView.Tag = "Current"
        '
        'EmpName
        '
        Me.EmpName.DataPropertyName = "FormattedName"
        Me.EmpName.HeaderText = "Employee"
        Me.EmpName.Name = "EmpName"
        Me.EmpName.ReadOnly = True
        Me.EmpName.Width = 150
        '
        'EmpTitle
        '
        Me.EmpTitle.DataPropertyName = "Title"
        Me.EmpTitle.HeaderText = "Title"
        Me.EmpTitle.Name = "EmpTitle"
        Me.EmpTitle.ReadOnly = True
        '
        'EmpAddress
        '
        Me.EmpAddress.DataPropertyName = "Address"
        Me.EmpAddress.HeaderText = "Address"
        Me.EmpAddress.Name = "EmpAddress"
        Me.EmpAddress.ReadOnly = True
        Me.EmpAddress.Width = 150
        '
        'EmpCity
        '
        Me.EmpCity.DataPropertyName = "City"
        Me.EmpCity.HeaderText = "City"
        Me.EmpCity.Name = "EmpCity"
        Me.EmpCity.ReadOnly = True
        Me.EmpCity.Width = 70
        '
        'EmpState
        '
        Me.EmpState.DataPropertyName = "State"
        Me.EmpState.HeaderText = "St"
        Me.EmpState.Name = "EmpState"
        Me.EmpState.ReadOnly = True
        Me.EmpState.Width = 40
        '
        'EmpZip
        '
        Me.EmpZip.DataPropertyName = "Zip"
        Me.EmpZip.HeaderText = "Zip"
        Me.EmpZip.Name = "EmpZip"
        Me.EmpZip.ReadOnly = True
        Me.EmpZip.Width = 50
        '
        'EmpHomePhone
        '
        Me.EmpHomePhone.DataPropertyName = "HomePhone"
        Me.EmpHomePhone.HeaderText = "Home Phone"
        Me.EmpHomePhone.Name = "EmpHomePhone"
        Me.EmpHomePhone.ReadOnly = True
        Me.EmpHomePhone.Width = 90
        '
        'EmpCellPhone
        '
        Me.EmpCellPhone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EmpCellPhone.DataPropertyName = "CellPhone"
        Me.EmpCellPhone.HeaderText = "Cell Phone"
        Me.EmpCellPhone.Name = "EmpCellPhone"
        Me.EmpCellPhone.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDeleteEmployee, Me.btnNewEmployee, Me.btnEmployeeDetail, Me.btnEmployeeSettings, Me.btnEmployeeDocs, Me.btnNewEvent})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(188, 142)
        '
        'btnDeleteEmployee
        '
        Me.btnDeleteEmployee.Image = CType(resources.GetObject("btnDeleteEmployee.Image"), System.Drawing.Image)
        Me.btnDeleteEmployee.Name = "btnDeleteEmployee"
        Me.btnDeleteEmployee.RightToLeftAutoMirrorImage = True
        Me.btnDeleteEmployee.Size = New System.Drawing.Size(127, 20)
        Me.btnDeleteEmployee.Text = "Delete this Employee"
        Me.btnDeleteEmployee.ToolTipText = "Delete Employee"
        '
        'btnNewEmployee
        '
        Me.btnNewEmployee.Image = CType(resources.GetObject("btnNewEmployee.Image"), System.Drawing.Image)
        Me.btnNewEmployee.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewEmployee.Name = "btnNewEmployee"
        Me.btnNewEmployee.Size = New System.Drawing.Size(110, 20)
        Me.btnNewEmployee.Text = "Add an Employee"
        '
        'btnEmployeeDetail
        '
        Me.btnEmployeeDetail.Image = CType(resources.GetObject("btnEmployeeDetail.Image"), System.Drawing.Image)
        Me.btnEmployeeDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmployeeDetail.Name = "btnEmployeeDetail"
        Me.btnEmployeeDetail.Size = New System.Drawing.Size(103, 20)
        Me.btnEmployeeDetail.Text = "Employee Detail"
        '
        'btnEmployeeSettings
        '
        Me.btnEmployeeSettings.Image = CType(resources.GetObject("btnEmployeeSettings.Image"), System.Drawing.Image)
        Me.btnEmployeeSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmployeeSettings.Name = "btnEmployeeSettings"
        Me.btnEmployeeSettings.Size = New System.Drawing.Size(101, 20)
        Me.btnEmployeeSettings.Text = "Payroll Settings"
        '
        'btnEmployeeDocs
        '
        Me.btnEmployeeDocs.Image = CType(resources.GetObject("btnEmployeeDocs.Image"), System.Drawing.Image)
        Me.btnEmployeeDocs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmployeeDocs.Name = "btnEmployeeDocs"
        Me.btnEmployeeDocs.Size = New System.Drawing.Size(80, 20)
        Me.btnEmployeeDocs.Text = "Documents"
        '
        'btnNewEvent
        '
        Me.btnNewEvent.Image = CType(resources.GetObject("btnNewEvent.Image"), System.Drawing.Image)
        Me.btnNewEvent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewEvent.Name = "btnNewEvent"
        Me.btnNewEvent.Size = New System.Drawing.Size(79, 20)
        Me.btnNewEvent.Text = "New Event"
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
        Me.LordeTraDataSet.EnforceConstraints = False
        Me.LordeTraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelEmplDetail
        '
        Me.PanelEmplDetail.AutoScroll = True
        Me.PanelEmplDetail.BackColor = System.Drawing.Color.White
        Me.PanelEmplDetail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEmplDetail.Controls.Add(Me.TabControl1)
        Me.PanelEmplDetail.Controls.Add(Me.Splitter1)
        Me.PanelEmplDetail.Controls.Add(Me.PanelTop)
        Me.PanelEmplDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEmplDetail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelEmplDetail.ForeColor = System.Drawing.Color.SteelBlue
        Me.PanelEmplDetail.Location = New System.Drawing.Point(0, 0)
        Me.PanelEmplDetail.Name = "PanelEmplDetail"
        Me.PanelEmplDetail.Size = New System.Drawing.Size(808, 454)
        Me.PanelEmplDetail.TabIndex = 4
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabUpcomingEvents)
        Me.TabControl1.Controls.Add(Me.TabEventHistory)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 356)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(806, 96)
        Me.TabControl1.TabIndex = 97
        '
        'TabUpcomingEvents
        '
        Me.TabUpcomingEvents.Controls.Add(Me.ListViewEvents)
        Me.TabUpcomingEvents.Location = New System.Drawing.Point(4, 23)
        Me.TabUpcomingEvents.Name = "TabUpcomingEvents"
        Me.TabUpcomingEvents.Padding = New System.Windows.Forms.Padding(3)
        Me.TabUpcomingEvents.Size = New System.Drawing.Size(798, 69)
        Me.TabUpcomingEvents.TabIndex = 2
        Me.TabUpcomingEvents.Text = "Future Events"
        Me.TabUpcomingEvents.UseVisualStyleBackColor = True
        '
        'ListViewEvents
        '
        Me.ListViewEvents.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.EventDate, Me.EventDesc})
        Me.ListViewEvents.ContextMenuStrip = Me.ContextMenuEvents
        Me.ListViewEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewEvents.ForeColor = System.Drawing.Color.Black
        Me.ListViewEvents.FullRowSelect = True
        Me.ListViewEvents.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEvents.HideSelection = False
        Me.ListViewEvents.Location = New System.Drawing.Point(3, 3)
        Me.ListViewEvents.MultiSelect = False
        Me.ListViewEvents.Name = "ListViewEvents"
        Me.ListViewEvents.Size = New System.Drawing.Size(792, 63)
        Me.ListViewEvents.TabIndex = 1
        Me.ListViewEvents.UseCompatibleStateImageBehavior = False
        Me.ListViewEvents.View = System.Windows.Forms.View.Details
        '
        'EventDate
        '
        Me.EventDate.Text = "Date"
        Me.EventDate.Width = 80
        '
        'EventDesc
        '
        Me.EventDesc.Text = "Event Description"
        Me.EventDesc.Width = 680
        '
        'ContextMenuEvents
        '
        Me.ContextMenuEvents.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAnEventMenu, Me.ModifyEventMenu, Me.DeleteEventMenu, Me.EmployeeEventsMenu})
        Me.ContextMenuEvents.Name = "ContextMenuEvents"
        Me.ContextMenuEvents.Size = New System.Drawing.Size(169, 92)
        '
        'AddAnEventMenu
        '
        Me.AddAnEventMenu.Name = "AddAnEventMenu"
        Me.AddAnEventMenu.Size = New System.Drawing.Size(168, 22)
        Me.AddAnEventMenu.Text = "New Event"
        '
        'ModifyEventMenu
        '
        Me.ModifyEventMenu.Name = "ModifyEventMenu"
        Me.ModifyEventMenu.Size = New System.Drawing.Size(168, 22)
        Me.ModifyEventMenu.Text = "Modify this Event"
        '
        'DeleteEventMenu
        '
        Me.DeleteEventMenu.Name = "DeleteEventMenu"
        Me.DeleteEventMenu.Size = New System.Drawing.Size(168, 22)
        Me.DeleteEventMenu.Text = "Delete this Event"
        '
        'EmployeeEventsMenu
        '
        Me.EmployeeEventsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteEmployeePastEventsMenu, Me.DeleteEmployeeComingEventsMenu})
        Me.EmployeeEventsMenu.Name = "EmployeeEventsMenu"
        Me.EmployeeEventsMenu.Size = New System.Drawing.Size(168, 22)
        Me.EmployeeEventsMenu.Text = "Employee Events"
        '
        'DeleteEmployeePastEventsMenu
        '
        Me.DeleteEmployeePastEventsMenu.Name = "DeleteEmployeePastEventsMenu"
        Me.DeleteEmployeePastEventsMenu.Size = New System.Drawing.Size(200, 22)
        Me.DeleteEmployeePastEventsMenu.Text = "Delete all Past Events"
        '
        'DeleteEmployeeComingEventsMenu
        '
        Me.DeleteEmployeeComingEventsMenu.Name = "DeleteEmployeeComingEventsMenu"
        Me.DeleteEmployeeComingEventsMenu.Size = New System.Drawing.Size(200, 22)
        Me.DeleteEmployeeComingEventsMenu.Text = "Delete all Future Events"
        '
        'TabEventHistory
        '
        Me.TabEventHistory.Controls.Add(Me.ListViewPastEvents)
        Me.TabEventHistory.Location = New System.Drawing.Point(4, 23)
        Me.TabEventHistory.Name = "TabEventHistory"
        Me.TabEventHistory.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEventHistory.Size = New System.Drawing.Size(798, 69)
        Me.TabEventHistory.TabIndex = 1
        Me.TabEventHistory.Text = "Event History"
        Me.TabEventHistory.UseVisualStyleBackColor = True
        '
        'ListViewPastEvents
        '
        Me.ListViewPastEvents.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListViewPastEvents.ContextMenuStrip = Me.ContextMenuEvents
        Me.ListViewPastEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewPastEvents.FullRowSelect = True
        Me.ListViewPastEvents.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewPastEvents.Location = New System.Drawing.Point(3, 3)
        Me.ListViewPastEvents.Name = "ListViewPastEvents"
        Me.ListViewPastEvents.Size = New System.Drawing.Size(792, 63)
        Me.ListViewPastEvents.TabIndex = 2
        Me.ListViewPastEvents.UseCompatibleStateImageBehavior = False
        Me.ListViewPastEvents.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Event Description"
        Me.ColumnHeader2.Width = 680
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(0, 346)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(806, 10)
        Me.Splitter1.TabIndex = 96
        Me.Splitter1.TabStop = False
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.PictureBoxEmp)
        Me.PanelTop.Controls.Add(Me.SplitterEmpPicture)
        Me.PanelTop.Controls.Add(Me.EmployeesDataGridView)
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(806, 346)
        Me.PanelTop.TabIndex = 94
        '
        'PictureBoxEmp
        '
        Me.PictureBoxEmp.ContextMenuStrip = Me.ContextMenuEmpPicture
        Me.PictureBoxEmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxEmp.ErrorImage = My.Resources.Resources.PictureNotFound
        Me.PictureBoxEmp.Image = My.Resources.Resources.NoPicture
        Me.PictureBoxEmp.Location = New System.Drawing.Point(562, 25)
        Me.PictureBoxEmp.Name = "PictureBoxEmp"
        Me.PictureBoxEmp.Size = New System.Drawing.Size(244, 321)
        Me.PictureBoxEmp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxEmp.TabIndex = 95
        Me.PictureBoxEmp.TabStop = False
        Me.PictureBoxEmp.WaitOnLoad = True
        '
        'ContextMenuEmpPicture
        '
        Me.ContextMenuEmpPicture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectEmpPictureMenu, Me.RemoveEmpPictureMenu, Me.DisableEmployeePircturesMenu})
        Me.ContextMenuEmpPicture.Name = "ContextMenuEmpPicture"
        Me.ContextMenuEmpPicture.Size = New System.Drawing.Size(161, 70)
        '
        'SelectEmpPictureMenu
        '
        Me.SelectEmpPictureMenu.Name = "SelectEmpPictureMenu"
        Me.SelectEmpPictureMenu.Size = New System.Drawing.Size(160, 22)
        Me.SelectEmpPictureMenu.Text = "Select a Picture"
        '
        'RemoveEmpPictureMenu
        '
        Me.RemoveEmpPictureMenu.Name = "RemoveEmpPictureMenu"
        Me.RemoveEmpPictureMenu.Size = New System.Drawing.Size(160, 22)
        Me.RemoveEmpPictureMenu.Text = "Remove Picture"
        '
        'DisableEmployeePircturesMenu
        '
        Me.DisableEmployeePircturesMenu.Name = "DisableEmployeePircturesMenu"
        Me.DisableEmployeePircturesMenu.Size = New System.Drawing.Size(160, 22)
        Me.DisableEmployeePircturesMenu.Text = "Hide Pictures"
        '
        'SplitterEmpPicture
        '
        Me.SplitterEmpPicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitterEmpPicture.Location = New System.Drawing.Point(552, 25)
        Me.SplitterEmpPicture.Name = "SplitterEmpPicture"
        Me.SplitterEmpPicture.Size = New System.Drawing.Size(10, 321)
        Me.SplitterEmpPicture.TabIndex = 94
        Me.SplitterEmpPicture.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewEmp, Me.Separator1, Me.btnDeleteEmp, Me.btnEmpDetail, Me.btnEmpSettings, Me.btnEmpDocs, Me.btnEnableEmpPictures, Me.ToolStripButton1, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(806, 25)
        Me.ToolStrip1.TabIndex = 93
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnNewEmp
        '
        Me.btnNewEmp.Image = CType(resources.GetObject("btnNewEmp.Image"), System.Drawing.Image)
        Me.btnNewEmp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewEmp.Name = "btnNewEmp"
        Me.btnNewEmp.Size = New System.Drawing.Size(110, 22)
        Me.btnNewEmp.Text = "Add an Employee"
        '
        'Separator1
        '
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteEmp
        '
        Me.btnDeleteEmp.Enabled = False
        Me.btnDeleteEmp.Image = CType(resources.GetObject("btnDeleteEmp.Image"), System.Drawing.Image)
        Me.btnDeleteEmp.Name = "btnDeleteEmp"
        Me.btnDeleteEmp.RightToLeftAutoMirrorImage = True
        Me.btnDeleteEmp.Size = New System.Drawing.Size(127, 22)
        Me.btnDeleteEmp.Text = "Delete this Employee"
        Me.btnDeleteEmp.ToolTipText = "Delete Employee"
        '
        'btnEmpDetail
        '
        Me.btnEmpDetail.Enabled = False
        Me.btnEmpDetail.Image = CType(resources.GetObject("btnEmpDetail.Image"), System.Drawing.Image)
        Me.btnEmpDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmpDetail.Name = "btnEmpDetail"
        Me.btnEmpDetail.Size = New System.Drawing.Size(103, 22)
        Me.btnEmpDetail.Text = "Employee Detail"
        '
        'btnEmpSettings
        '
        Me.btnEmpSettings.Enabled = False
        Me.btnEmpSettings.Image = CType(resources.GetObject("btnEmpSettings.Image"), System.Drawing.Image)
        Me.btnEmpSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmpSettings.Name = "btnEmpSettings"
        Me.btnEmpSettings.Size = New System.Drawing.Size(115, 22)
        Me.btnEmpSettings.Text = "Employee Settings"
        '
        'btnEmpDocs
        '
        Me.btnEmpDocs.Enabled = False
        Me.btnEmpDocs.Image = CType(resources.GetObject("btnEmpDocs.Image"), System.Drawing.Image)
        Me.btnEmpDocs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEmpDocs.Name = "btnEmpDocs"
        Me.btnEmpDocs.Size = New System.Drawing.Size(80, 22)
        Me.btnEmpDocs.Text = "Documents"
        '
        'btnEnableEmpPictures
        '
        Me.btnEnableEmpPictures.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEnableEmpPictures.Image = CType(resources.GetObject("btnEnableEmpPictures.Image"), System.Drawing.Image)
        Me.btnEnableEmpPictures.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEnableEmpPictures.Name = "btnEnableEmpPictures"
        Me.btnEnableEmpPictures.Size = New System.Drawing.Size(78, 22)
        Me.btnEnableEmpPictures.Text = "Show Pictures"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'WagesBindingSource
        '
        Me.WagesBindingSource.DataMember = "Wages"
        Me.WagesBindingSource.DataSource = Me.LordeTraDataSet
        Me.WagesBindingSource.Filter = ""
        '
        'LordeTraDataSetBindingSource
        '
        Me.LordeTraDataSetBindingSource.DataSource = Me.LordeTraDataSet
        Me.LordeTraDataSetBindingSource.Position = 0
        '
        'WagesTableAdapter
        '
        Me.WagesTableAdapter.ClearBeforeFill = True
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'EventsTableAdapter
        '
        Me.EventsTableAdapter.ClearBeforeFill = True
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "&Print"
        Me.ToolStripButton1.ToolTipText = "Print Screen"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        Me.HelpToolStripButton.ToolTipText = "Press F1 for Help"
        '
        'MainPrem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(808, 454)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelEmplDetail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainPrem"
        Me.Text = "Main"
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEmplDetail.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabUpcomingEvents.ResumeLayout(False)
        Me.ContextMenuEvents.ResumeLayout(False)
        Me.TabEventHistory.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        CType(Me.PictureBoxEmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuEmpPicture.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.WagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LordeTraDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEmplDetail As System.Windows.Forms.Panel
    Friend WithEvents LordeTraDataSet As LordeTra.LordeTraDataSet
    Friend WithEvents WagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WagesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.WagesTableAdapter
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents LordeTraDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnNewEmployee As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEmployeeDetail As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEmployeeSettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEmployeeDocs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitterEmpPicture As System.Windows.Forms.Splitter
    Friend WithEvents PictureBoxEmp As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabEventHistory As System.Windows.Forms.TabPage
    Friend WithEvents TabUpcomingEvents As System.Windows.Forms.TabPage
    Friend WithEvents ContextMenuEmpPicture As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectEmpPictureMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveEmpPictureMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableEmployeePircturesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeleteEmp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNewEmp As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEmpDetail As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEmpSettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEmpDocs As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteEmployee As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEnableEmpPictures As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListViewEvents As System.Windows.Forms.ListView
    Friend WithEvents EventDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents EventDesc As System.Windows.Forms.ColumnHeader
    Friend WithEvents EventsTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EventsTableAdapter
    Friend WithEvents ListViewPastEvents As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuEvents As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddAnEventMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyEventMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteEventMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeEventsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteEmployeePastEventsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteEmployeeComingEventsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNewEvent As System.Windows.Forms.ToolStripButton
    Public WithEvents EmployeesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
    Public WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmpName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpCity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpState As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpZip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpHomePhone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpCellPhone As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents EmployeesDataGridView As System.Windows.Forms.DataGridView
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
