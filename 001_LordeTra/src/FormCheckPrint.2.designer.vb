Partial Class FormCheckPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCheckPrint))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.lblPayee = New System.Windows.Forms.Label
        Me.ContextMenuForm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowEmplNameMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowNetAmountMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowWrittenAmtMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowCheckDateMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.lblCheckAmt = New System.Windows.Forms.Label
        Me.lblCheckDate = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowHideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblGrossAmt = New System.Windows.Forms.Label
        Me.lblGross = New System.Windows.Forms.Label
        Me.MenuRename = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuRename = New System.Windows.Forms.ToolStripMenuItem
        Me.lblFed = New System.Windows.Forms.Label
        Me.lblFedTax = New System.Windows.Forms.Label
        Me.lblSS = New System.Windows.Forms.Label
        Me.lblSSTax = New System.Windows.Forms.Label
        Me.lblMedi = New System.Windows.Forms.Label
        Me.lblMediTax = New System.Windows.Forms.Label
        Me.lblTips = New System.Windows.Forms.Label
        Me.lblTipAmt = New System.Windows.Forms.Label
        Me.lblYTDTips = New System.Windows.Forms.Label
        Me.lblYTDTipAmt = New System.Windows.Forms.Label
        Me.lblYTDMedi = New System.Windows.Forms.Label
        Me.lblYTDMediTax = New System.Windows.Forms.Label
        Me.lblYTDSS = New System.Windows.Forms.Label
        Me.lblYTDSSTax = New System.Windows.Forms.Label
        Me.lblYTDFed = New System.Windows.Forms.Label
        Me.lblYTDFedTax = New System.Windows.Forms.Label
        Me.lblYTDGross = New System.Windows.Forms.Label
        Me.lblYTDGrossAmt = New System.Windows.Forms.Label
        Me.lblPreTax1 = New System.Windows.Forms.Label
        Me.lblPreTax1Amt = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.VertLoc = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.HorizLoc = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblCurrent = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblPreTax2 = New System.Windows.Forms.Label
        Me.lblPreTax2Amt = New System.Windows.Forms.Label
        Me.lblPreTax3 = New System.Windows.Forms.Label
        Me.lblPreTax3Amt = New System.Windows.Forms.Label
        Me.lblPreTax4 = New System.Windows.Forms.Label
        Me.lblPreTax4Amt = New System.Windows.Forms.Label
        Me.lblDed4 = New System.Windows.Forms.Label
        Me.lblDed4Amt = New System.Windows.Forms.Label
        Me.lblDed3 = New System.Windows.Forms.Label
        Me.lblDed3Amt = New System.Windows.Forms.Label
        Me.lblDed2 = New System.Windows.Forms.Label
        Me.lblDed2Amt = New System.Windows.Forms.Label
        Me.lblDed1 = New System.Windows.Forms.Label
        Me.lblDed1Amt = New System.Windows.Forms.Label
        Me.lblYTDDed4 = New System.Windows.Forms.Label
        Me.lblYTDDed4Amt = New System.Windows.Forms.Label
        Me.lblYTDDed3 = New System.Windows.Forms.Label
        Me.lblYTDDed3Amt = New System.Windows.Forms.Label
        Me.lblYTDDed2 = New System.Windows.Forms.Label
        Me.lblYTDDed2Amt = New System.Windows.Forms.Label
        Me.lblYTDDed1 = New System.Windows.Forms.Label
        Me.lblYTDDed1Amt = New System.Windows.Forms.Label
        Me.lblYTDPreTax4 = New System.Windows.Forms.Label
        Me.lblYTDPreTax4Amt = New System.Windows.Forms.Label
        Me.lblYTDPreTax3 = New System.Windows.Forms.Label
        Me.lblYTDPreTax3Amt = New System.Windows.Forms.Label
        Me.lblYTDPreTax2 = New System.Windows.Forms.Label
        Me.lblYTDPreTax2Amt = New System.Windows.Forms.Label
        Me.lblYTDPreTax1 = New System.Windows.Forms.Label
        Me.lblYTDPreTax1Amt = New System.Windows.Forms.Label
        Me.lblAEIC = New System.Windows.Forms.Label
        Me.lblAEICAmt = New System.Windows.Forms.Label
        Me.lblYTDAEIC = New System.Windows.Forms.Label
        Me.lblYTDAEICAmt = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.lblState = New System.Windows.Forms.Label
        Me.lblStateTax = New System.Windows.Forms.Label
        Me.lblYTDState = New System.Windows.Forms.Label
        Me.lblYTDStateTax = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblWordAmount = New System.Windows.Forms.Label
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.lblCompanyAddr1 = New System.Windows.Forms.Label
        Me.lblCompanyAddr2 = New System.Windows.Forms.Label
        Me.CheckPrintSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LordeTraDataSet = New LordeTra.LordeTraDataSet
        Me.CheckPrintSettingsTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.CheckPrintSettingsTableAdapter
        Me.ContextMenuForm.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.MenuRename.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.CheckPrintSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPayee
        '
        Me.lblPayee.AutoSize = True
        Me.lblPayee.BackColor = System.Drawing.Color.FloralWhite
        Me.lblPayee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPayee.ForeColor = System.Drawing.Color.Navy
        Me.lblPayee.Location = New System.Drawing.Point(142, 69)
        Me.lblPayee.Name = "lblPayee"
        Me.lblPayee.Size = New System.Drawing.Size(39, 15)
        Me.lblPayee.TabIndex = 1
        Me.lblPayee.Tag = "Payee"
        Me.lblPayee.Text = "Payee"
        Me.lblPayee.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblPayee, "Payee Name")
        '
        'ContextMenuForm
        '
        Me.ContextMenuForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowEmplNameMenu, Me.ShowNetAmountMenu, Me.ShowWrittenAmtMenu, Me.ShowCheckDateMenu})
        Me.ContextMenuForm.Name = "ContextMenuStrip1"
        Me.ContextMenuForm.Size = New System.Drawing.Size(191, 92)
        '
        'ShowEmplNameMenu
        '
        Me.ShowEmplNameMenu.Name = "ShowEmplNameMenu"
        Me.ShowEmplNameMenu.Size = New System.Drawing.Size(190, 22)
        Me.ShowEmplNameMenu.Text = "Show Employee Name"
        Me.ShowEmplNameMenu.Visible = False
        '
        'ShowNetAmountMenu
        '
        Me.ShowNetAmountMenu.Name = "ShowNetAmountMenu"
        Me.ShowNetAmountMenu.Size = New System.Drawing.Size(190, 22)
        Me.ShowNetAmountMenu.Text = "Show Net Amount"
        Me.ShowNetAmountMenu.Visible = False
        '
        'ShowWrittenAmtMenu
        '
        Me.ShowWrittenAmtMenu.Name = "ShowWrittenAmtMenu"
        Me.ShowWrittenAmtMenu.Size = New System.Drawing.Size(190, 22)
        Me.ShowWrittenAmtMenu.Text = "Show Written Amount"
        Me.ShowWrittenAmtMenu.Visible = False
        '
        'ShowCheckDateMenu
        '
        Me.ShowCheckDateMenu.Name = "ShowCheckDateMenu"
        Me.ShowCheckDateMenu.Size = New System.Drawing.Size(190, 22)
        Me.ShowCheckDateMenu.Text = "Show Check Date"
        Me.ShowCheckDateMenu.Visible = False
        '
        'lblCheckAmt
        '
        Me.lblCheckAmt.AutoSize = True
        Me.lblCheckAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblCheckAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCheckAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblCheckAmt.Location = New System.Drawing.Point(452, 58)
        Me.lblCheckAmt.Name = "lblCheckAmt"
        Me.lblCheckAmt.Size = New System.Drawing.Size(61, 15)
        Me.lblCheckAmt.TabIndex = 4
        Me.lblCheckAmt.Tag = "Check Amount"
        Me.lblCheckAmt.Text = "Check Amt"
        Me.lblCheckAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblCheckAmt, "Check Net Amount")
        '
        'lblCheckDate
        '
        Me.lblCheckDate.AutoSize = True
        Me.lblCheckDate.BackColor = System.Drawing.Color.FloralWhite
        Me.lblCheckDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCheckDate.ForeColor = System.Drawing.Color.Navy
        Me.lblCheckDate.Location = New System.Drawing.Point(448, 36)
        Me.lblCheckDate.Name = "lblCheckDate"
        Me.lblCheckDate.Size = New System.Drawing.Size(66, 15)
        Me.lblCheckDate.TabIndex = 5
        Me.lblCheckDate.Tag = "Check Date"
        Me.lblCheckDate.Text = "Check Date"
        Me.lblCheckDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblCheckDate, "Check Date")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.shinyMetal
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.ShowHideToolStripMenuItem, Me.PreviewToolStripMenuItem, Me.SaveToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(612, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ShowHideToolStripMenuItem
        '
        Me.ShowHideToolStripMenuItem.Name = "ShowHideToolStripMenuItem"
        Me.ShowHideToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ShowHideToolStripMenuItem.Text = "Add/Remove"
        '
        'PreviewToolStripMenuItem
        '
        Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
        Me.PreviewToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.PreviewToolStripMenuItem.Text = "Print / Preview"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.SaveToolStripMenuItem.Text = "Save Settings"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'lblGrossAmt
        '
        Me.lblGrossAmt.AutoSize = True
        Me.lblGrossAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblGrossAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGrossAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblGrossAmt.Location = New System.Drawing.Point(142, 132)
        Me.lblGrossAmt.Name = "lblGrossAmt"
        Me.lblGrossAmt.Size = New System.Drawing.Size(57, 15)
        Me.lblGrossAmt.TabIndex = 8
        Me.lblGrossAmt.Tag = "Gross Amount"
        Me.lblGrossAmt.Text = "Gross Amt"
        Me.lblGrossAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblGrossAmt, "Gross Amount")
        '
        'lblGross
        '
        Me.lblGross.AutoSize = True
        Me.lblGross.BackColor = System.Drawing.Color.Transparent
        Me.lblGross.ContextMenuStrip = Me.MenuRename
        Me.lblGross.ForeColor = System.Drawing.Color.Black
        Me.lblGross.Location = New System.Drawing.Point(100, 131)
        Me.lblGross.Name = "lblGross"
        Me.lblGross.Size = New System.Drawing.Size(34, 13)
        Me.lblGross.TabIndex = 9
        Me.lblGross.Tag = "Gross Amount Label"
        Me.lblGross.Text = "Gross"
        Me.lblGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblGross, "Right Click to Modify")
        '
        'MenuRename
        '
        Me.MenuRename.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRename})
        Me.MenuRename.Name = "MenuRename"
        Me.MenuRename.Size = New System.Drawing.Size(153, 48)
        '
        'mnuRename
        '
        Me.mnuRename.Name = "mnuRename"
        Me.mnuRename.Size = New System.Drawing.Size(152, 22)
        Me.mnuRename.Text = "Modify Text"
        '
        'lblFed
        '
        Me.lblFed.AutoSize = True
        Me.lblFed.BackColor = System.Drawing.Color.Transparent
        Me.lblFed.ContextMenuStrip = Me.MenuRename
        Me.lblFed.ForeColor = System.Drawing.Color.Black
        Me.lblFed.Location = New System.Drawing.Point(109, 188)
        Me.lblFed.Name = "lblFed"
        Me.lblFed.Size = New System.Drawing.Size(25, 13)
        Me.lblFed.TabIndex = 11
        Me.lblFed.Tag = "Fed Tax Label"
        Me.lblFed.Text = "Fed"
        Me.lblFed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblFed, "Right Click to Modify")
        '
        'lblFedTax
        '
        Me.lblFedTax.AutoSize = True
        Me.lblFedTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblFedTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFedTax.ForeColor = System.Drawing.Color.Navy
        Me.lblFedTax.Location = New System.Drawing.Point(142, 189)
        Me.lblFedTax.Name = "lblFedTax"
        Me.lblFedTax.Size = New System.Drawing.Size(48, 15)
        Me.lblFedTax.TabIndex = 10
        Me.lblFedTax.Tag = "Fed Tax Amount"
        Me.lblFedTax.Text = "Fed Tax"
        Me.lblFedTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblFedTax, "Federal Tax")
        '
        'lblSS
        '
        Me.lblSS.AutoSize = True
        Me.lblSS.BackColor = System.Drawing.Color.Transparent
        Me.lblSS.ContextMenuStrip = Me.MenuRename
        Me.lblSS.ForeColor = System.Drawing.Color.Black
        Me.lblSS.Location = New System.Drawing.Point(113, 207)
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Size = New System.Drawing.Size(21, 13)
        Me.lblSS.TabIndex = 13
        Me.lblSS.Tag = "SS Tax Label"
        Me.lblSS.Text = "SS"
        Me.lblSS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblSS, "Right Click to Modify")
        '
        'lblSSTax
        '
        Me.lblSSTax.AutoSize = True
        Me.lblSSTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblSSTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSSTax.ForeColor = System.Drawing.Color.Navy
        Me.lblSSTax.Location = New System.Drawing.Point(142, 208)
        Me.lblSSTax.Name = "lblSSTax"
        Me.lblSSTax.Size = New System.Drawing.Size(44, 15)
        Me.lblSSTax.TabIndex = 12
        Me.lblSSTax.Tag = "SS Tax Amount"
        Me.lblSSTax.Text = "SS Tax"
        Me.lblSSTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblSSTax, "Social Security Tax")
        '
        'lblMedi
        '
        Me.lblMedi.AutoSize = True
        Me.lblMedi.BackColor = System.Drawing.Color.Transparent
        Me.lblMedi.ContextMenuStrip = Me.MenuRename
        Me.lblMedi.ForeColor = System.Drawing.Color.Black
        Me.lblMedi.Location = New System.Drawing.Point(104, 226)
        Me.lblMedi.Name = "lblMedi"
        Me.lblMedi.Size = New System.Drawing.Size(30, 13)
        Me.lblMedi.TabIndex = 15
        Me.lblMedi.Tag = "Medicare Tax Label"
        Me.lblMedi.Text = "Medi"
        Me.lblMedi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblMedi, "Right Click to Modify")
        '
        'lblMediTax
        '
        Me.lblMediTax.AutoSize = True
        Me.lblMediTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblMediTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMediTax.ForeColor = System.Drawing.Color.Navy
        Me.lblMediTax.Location = New System.Drawing.Point(142, 227)
        Me.lblMediTax.Name = "lblMediTax"
        Me.lblMediTax.Size = New System.Drawing.Size(53, 15)
        Me.lblMediTax.TabIndex = 14
        Me.lblMediTax.Tag = "Medicare Tax Amount"
        Me.lblMediTax.Text = "Medicare"
        Me.lblMediTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblMediTax, "Medicare Tax")
        '
        'lblTips
        '
        Me.lblTips.AutoSize = True
        Me.lblTips.BackColor = System.Drawing.Color.Transparent
        Me.lblTips.ContextMenuStrip = Me.MenuRename
        Me.lblTips.ForeColor = System.Drawing.Color.Black
        Me.lblTips.Location = New System.Drawing.Point(107, 169)
        Me.lblTips.Name = "lblTips"
        Me.lblTips.Size = New System.Drawing.Size(27, 13)
        Me.lblTips.TabIndex = 17
        Me.lblTips.Tag = "Tips Label"
        Me.lblTips.Text = "Tips"
        Me.lblTips.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblTips, "Right Click to Modify")
        '
        'lblTipAmt
        '
        Me.lblTipAmt.AutoSize = True
        Me.lblTipAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblTipAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblTipAmt.Location = New System.Drawing.Point(142, 170)
        Me.lblTipAmt.Name = "lblTipAmt"
        Me.lblTipAmt.Size = New System.Drawing.Size(29, 15)
        Me.lblTipAmt.TabIndex = 16
        Me.lblTipAmt.Tag = "Tips Amount"
        Me.lblTipAmt.Text = "Tips"
        Me.lblTipAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblTipAmt, "Tips Amount")
        '
        'lblYTDTips
        '
        Me.lblYTDTips.AutoSize = True
        Me.lblYTDTips.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDTips.ContextMenuStrip = Me.MenuRename
        Me.lblYTDTips.ForeColor = System.Drawing.Color.Black
        Me.lblYTDTips.Location = New System.Drawing.Point(323, 170)
        Me.lblYTDTips.Name = "lblYTDTips"
        Me.lblYTDTips.Size = New System.Drawing.Size(52, 13)
        Me.lblYTDTips.TabIndex = 27
        Me.lblYTDTips.Tag = "YTD Tips Label"
        Me.lblYTDTips.Text = "YTD Tips"
        Me.lblYTDTips.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDTips, "Right Click to Modify")
        '
        'lblYTDTipAmt
        '
        Me.lblYTDTipAmt.AutoSize = True
        Me.lblYTDTipAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDTipAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDTipAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDTipAmt.Location = New System.Drawing.Point(382, 170)
        Me.lblYTDTipAmt.Name = "lblYTDTipAmt"
        Me.lblYTDTipAmt.Size = New System.Drawing.Size(54, 15)
        Me.lblYTDTipAmt.TabIndex = 26
        Me.lblYTDTipAmt.Tag = "YTD Tips Amount"
        Me.lblYTDTipAmt.Text = "YTD Tips"
        Me.lblYTDTipAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDTipAmt, "YTD Tips")
        '
        'lblYTDMedi
        '
        Me.lblYTDMedi.AutoSize = True
        Me.lblYTDMedi.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDMedi.ContextMenuStrip = Me.MenuRename
        Me.lblYTDMedi.ForeColor = System.Drawing.Color.Black
        Me.lblYTDMedi.Location = New System.Drawing.Point(320, 227)
        Me.lblYTDMedi.Name = "lblYTDMedi"
        Me.lblYTDMedi.Size = New System.Drawing.Size(55, 13)
        Me.lblYTDMedi.TabIndex = 25
        Me.lblYTDMedi.Tag = "YTD Medicare Tax Label"
        Me.lblYTDMedi.Text = "YTD Medi"
        Me.lblYTDMedi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDMedi, "Right Click to Modify")
        '
        'lblYTDMediTax
        '
        Me.lblYTDMediTax.AutoSize = True
        Me.lblYTDMediTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDMediTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDMediTax.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDMediTax.Location = New System.Drawing.Point(382, 227)
        Me.lblYTDMediTax.Name = "lblYTDMediTax"
        Me.lblYTDMediTax.Size = New System.Drawing.Size(78, 15)
        Me.lblYTDMediTax.TabIndex = 24
        Me.lblYTDMediTax.Tag = "YTD Medicare Tax Amount"
        Me.lblYTDMediTax.Text = "YTD Medicare"
        Me.lblYTDMediTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDMediTax, "YTD Medicare")
        '
        'lblYTDSS
        '
        Me.lblYTDSS.AutoSize = True
        Me.lblYTDSS.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDSS.ContextMenuStrip = Me.MenuRename
        Me.lblYTDSS.ForeColor = System.Drawing.Color.Black
        Me.lblYTDSS.Location = New System.Drawing.Point(329, 208)
        Me.lblYTDSS.Name = "lblYTDSS"
        Me.lblYTDSS.Size = New System.Drawing.Size(46, 13)
        Me.lblYTDSS.TabIndex = 23
        Me.lblYTDSS.Tag = "YTD SS Tax Label"
        Me.lblYTDSS.Text = "YTD SS"
        Me.lblYTDSS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDSS, "Right Click to Modify")
        '
        'lblYTDSSTax
        '
        Me.lblYTDSSTax.AutoSize = True
        Me.lblYTDSSTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDSSTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDSSTax.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDSSTax.Location = New System.Drawing.Point(382, 208)
        Me.lblYTDSSTax.Name = "lblYTDSSTax"
        Me.lblYTDSSTax.Size = New System.Drawing.Size(69, 15)
        Me.lblYTDSSTax.TabIndex = 22
        Me.lblYTDSSTax.Tag = "YTD SS Tax Amount"
        Me.lblYTDSSTax.Text = "YTD SS Tax"
        Me.lblYTDSSTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDSSTax, "YTD SS Tax")
        '
        'lblYTDFed
        '
        Me.lblYTDFed.AutoSize = True
        Me.lblYTDFed.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDFed.ContextMenuStrip = Me.MenuRename
        Me.lblYTDFed.ForeColor = System.Drawing.Color.Black
        Me.lblYTDFed.Location = New System.Drawing.Point(325, 189)
        Me.lblYTDFed.Name = "lblYTDFed"
        Me.lblYTDFed.Size = New System.Drawing.Size(50, 13)
        Me.lblYTDFed.TabIndex = 21
        Me.lblYTDFed.Tag = "YTD Fed Tax Label"
        Me.lblYTDFed.Text = "YTD Fed"
        Me.lblYTDFed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDFed, "Right Click to Modify")
        '
        'lblYTDFedTax
        '
        Me.lblYTDFedTax.AutoSize = True
        Me.lblYTDFedTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDFedTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDFedTax.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDFedTax.Location = New System.Drawing.Point(382, 189)
        Me.lblYTDFedTax.Name = "lblYTDFedTax"
        Me.lblYTDFedTax.Size = New System.Drawing.Size(73, 15)
        Me.lblYTDFedTax.TabIndex = 20
        Me.lblYTDFedTax.Tag = "YTD Fed Tax Amount"
        Me.lblYTDFedTax.Text = "YTD Fed Tax"
        Me.lblYTDFedTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDFedTax, "YTD Fed Tax")
        '
        'lblYTDGross
        '
        Me.lblYTDGross.AutoSize = True
        Me.lblYTDGross.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDGross.ContextMenuStrip = Me.MenuRename
        Me.lblYTDGross.ForeColor = System.Drawing.Color.Black
        Me.lblYTDGross.Location = New System.Drawing.Point(316, 132)
        Me.lblYTDGross.Name = "lblYTDGross"
        Me.lblYTDGross.Size = New System.Drawing.Size(59, 13)
        Me.lblYTDGross.TabIndex = 19
        Me.lblYTDGross.Tag = "YTD Gross Label"
        Me.lblYTDGross.Text = "YTD Gross"
        Me.lblYTDGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDGross, "Right Click to Modify")
        '
        'lblYTDGrossAmt
        '
        Me.lblYTDGrossAmt.AutoSize = True
        Me.lblYTDGrossAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDGrossAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDGrossAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDGrossAmt.Location = New System.Drawing.Point(382, 132)
        Me.lblYTDGrossAmt.Name = "lblYTDGrossAmt"
        Me.lblYTDGrossAmt.Size = New System.Drawing.Size(82, 15)
        Me.lblYTDGrossAmt.TabIndex = 18
        Me.lblYTDGrossAmt.Tag = "YTD Gross Amount"
        Me.lblYTDGrossAmt.Text = "YTD Gross Amt"
        Me.lblYTDGrossAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDGrossAmt, "YTD Gross Amount")
        '
        'lblPreTax1
        '
        Me.lblPreTax1.AutoSize = True
        Me.lblPreTax1.BackColor = System.Drawing.Color.Transparent
        Me.lblPreTax1.ContextMenuStrip = Me.MenuRename
        Me.lblPreTax1.ForeColor = System.Drawing.Color.Black
        Me.lblPreTax1.Location = New System.Drawing.Point(87, 264)
        Me.lblPreTax1.Name = "lblPreTax1"
        Me.lblPreTax1.Size = New System.Drawing.Size(47, 13)
        Me.lblPreTax1.TabIndex = 29
        Me.lblPreTax1.Tag = "PreTax1 Label"
        Me.lblPreTax1.Text = "PreTax1"
        Me.lblPreTax1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblPreTax1, "Right Click to Modify")
        '
        'lblPreTax1Amt
        '
        Me.lblPreTax1Amt.AutoSize = True
        Me.lblPreTax1Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblPreTax1Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPreTax1Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblPreTax1Amt.Location = New System.Drawing.Point(142, 265)
        Me.lblPreTax1Amt.Name = "lblPreTax1Amt"
        Me.lblPreTax1Amt.Size = New System.Drawing.Size(67, 15)
        Me.lblPreTax1Amt.TabIndex = 28
        Me.lblPreTax1Amt.Tag = "PreTax 1 Amount"
        Me.lblPreTax1Amt.Text = "PreTaxAmt1"
        Me.lblPreTax1Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblPreTax1Amt, "Pretax 1 Deduction")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel1, Me.VertLoc, Me.ToolStripStatusLabel2, Me.HorizLoc, Me.ToolStripStatusLabel4, Me.lblCurrent})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 446)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(612, 22)
        Me.StatusStrip1.TabIndex = 30
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(64, 17)
        Me.ToolStripStatusLabel3.Text = "                   "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.PeachPuff
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Lucida Console", 7.912088!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(77, 17)
        Me.ToolStripStatusLabel1.Text = "Vertical:"
        '
        'VertLoc
        '
        Me.VertLoc.BackColor = System.Drawing.Color.PeachPuff
        Me.VertLoc.Font = New System.Drawing.Font("Lucida Console", 8.703297!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VertLoc.ForeColor = System.Drawing.Color.RoyalBlue
        Me.VertLoc.Name = "VertLoc"
        Me.VertLoc.Size = New System.Drawing.Size(13, 17)
        Me.VertLoc.Text = "0"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.PeachPuff
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Lucida Console", 7.912088!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(181, 17)
        Me.ToolStripStatusLabel2.Text = "           Horizontal:"
        '
        'HorizLoc
        '
        Me.HorizLoc.BackColor = System.Drawing.Color.PeachPuff
        Me.HorizLoc.Font = New System.Drawing.Font("Lucida Console", 8.703297!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizLoc.ForeColor = System.Drawing.Color.RoyalBlue
        Me.HorizLoc.Name = "HorizLoc"
        Me.HorizLoc.Size = New System.Drawing.Size(13, 17)
        Me.HorizLoc.Text = "0"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 7.912088!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(152, 17)
        Me.ToolStripStatusLabel4.Text = "                 Press F1 for Help"
        '
        'lblCurrent
        '
        Me.lblCurrent.BackColor = System.Drawing.Color.Blue
        Me.lblCurrent.Font = New System.Drawing.Font("Tahoma", 7.912088!, System.Drawing.FontStyle.Bold)
        Me.lblCurrent.ForeColor = System.Drawing.Color.White
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(0, 17)
        '
        'lblPreTax2
        '
        Me.lblPreTax2.AutoSize = True
        Me.lblPreTax2.BackColor = System.Drawing.Color.Transparent
        Me.lblPreTax2.ContextMenuStrip = Me.MenuRename
        Me.lblPreTax2.ForeColor = System.Drawing.Color.Black
        Me.lblPreTax2.Location = New System.Drawing.Point(87, 283)
        Me.lblPreTax2.Name = "lblPreTax2"
        Me.lblPreTax2.Size = New System.Drawing.Size(47, 13)
        Me.lblPreTax2.TabIndex = 32
        Me.lblPreTax2.Tag = "PreTax2 Label"
        Me.lblPreTax2.Text = "PreTax2"
        Me.lblPreTax2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblPreTax2, "Right Click to Modify")
        '
        'lblPreTax2Amt
        '
        Me.lblPreTax2Amt.AutoSize = True
        Me.lblPreTax2Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblPreTax2Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPreTax2Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblPreTax2Amt.Location = New System.Drawing.Point(142, 284)
        Me.lblPreTax2Amt.Name = "lblPreTax2Amt"
        Me.lblPreTax2Amt.Size = New System.Drawing.Size(67, 15)
        Me.lblPreTax2Amt.TabIndex = 31
        Me.lblPreTax2Amt.Tag = "PreTax 2 Amount"
        Me.lblPreTax2Amt.Text = "PreTaxAmt2"
        Me.lblPreTax2Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblPreTax2Amt, "Pretax 2 Deduction")
        '
        'lblPreTax3
        '
        Me.lblPreTax3.AutoSize = True
        Me.lblPreTax3.BackColor = System.Drawing.Color.Transparent
        Me.lblPreTax3.ContextMenuStrip = Me.MenuRename
        Me.lblPreTax3.ForeColor = System.Drawing.Color.Black
        Me.lblPreTax3.Location = New System.Drawing.Point(87, 302)
        Me.lblPreTax3.Name = "lblPreTax3"
        Me.lblPreTax3.Size = New System.Drawing.Size(47, 13)
        Me.lblPreTax3.TabIndex = 34
        Me.lblPreTax3.Tag = "PreTax3 Label"
        Me.lblPreTax3.Text = "PreTax3"
        Me.lblPreTax3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblPreTax3, "Right Click to Modify")
        '
        'lblPreTax3Amt
        '
        Me.lblPreTax3Amt.AutoSize = True
        Me.lblPreTax3Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblPreTax3Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPreTax3Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblPreTax3Amt.Location = New System.Drawing.Point(142, 303)
        Me.lblPreTax3Amt.Name = "lblPreTax3Amt"
        Me.lblPreTax3Amt.Size = New System.Drawing.Size(67, 15)
        Me.lblPreTax3Amt.TabIndex = 33
        Me.lblPreTax3Amt.Tag = "PreTax 3 Amount"
        Me.lblPreTax3Amt.Text = "PreTaxAmt3"
        Me.lblPreTax3Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblPreTax3Amt, "Pretax 3 Deduction")
        '
        'lblPreTax4
        '
        Me.lblPreTax4.AutoSize = True
        Me.lblPreTax4.BackColor = System.Drawing.Color.Transparent
        Me.lblPreTax4.ContextMenuStrip = Me.MenuRename
        Me.lblPreTax4.ForeColor = System.Drawing.Color.Black
        Me.lblPreTax4.Location = New System.Drawing.Point(87, 321)
        Me.lblPreTax4.Name = "lblPreTax4"
        Me.lblPreTax4.Size = New System.Drawing.Size(47, 13)
        Me.lblPreTax4.TabIndex = 36
        Me.lblPreTax4.Tag = "PreTax4 Label"
        Me.lblPreTax4.Text = "PreTax4"
        Me.lblPreTax4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblPreTax4, "Right Click to Modify")
        '
        'lblPreTax4Amt
        '
        Me.lblPreTax4Amt.AutoSize = True
        Me.lblPreTax4Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblPreTax4Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPreTax4Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblPreTax4Amt.Location = New System.Drawing.Point(142, 322)
        Me.lblPreTax4Amt.Name = "lblPreTax4Amt"
        Me.lblPreTax4Amt.Size = New System.Drawing.Size(67, 15)
        Me.lblPreTax4Amt.TabIndex = 35
        Me.lblPreTax4Amt.Tag = "PreTax 4 Amount"
        Me.lblPreTax4Amt.Text = "PreTaxAmt4"
        Me.lblPreTax4Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblPreTax4Amt, "Pretax 4 Deduction")
        '
        'lblDed4
        '
        Me.lblDed4.AutoSize = True
        Me.lblDed4.BackColor = System.Drawing.Color.Transparent
        Me.lblDed4.ContextMenuStrip = Me.MenuRename
        Me.lblDed4.ForeColor = System.Drawing.Color.Black
        Me.lblDed4.Location = New System.Drawing.Point(101, 397)
        Me.lblDed4.Name = "lblDed4"
        Me.lblDed4.Size = New System.Drawing.Size(33, 13)
        Me.lblDed4.TabIndex = 44
        Me.lblDed4.Tag = "Other Deduction 4 Label"
        Me.lblDed4.Text = "Ded4"
        Me.lblDed4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblDed4, "Right Click to Modify")
        '
        'lblDed4Amt
        '
        Me.lblDed4Amt.AutoSize = True
        Me.lblDed4Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDed4Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDed4Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblDed4Amt.Location = New System.Drawing.Point(142, 398)
        Me.lblDed4Amt.Name = "lblDed4Amt"
        Me.lblDed4Amt.Size = New System.Drawing.Size(53, 15)
        Me.lblDed4Amt.TabIndex = 43
        Me.lblDed4Amt.Tag = "Other Deduction 4 Amount"
        Me.lblDed4Amt.Text = "Ded4Amt"
        Me.lblDed4Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblDed4Amt, "Other Deduction 4")
        '
        'lblDed3
        '
        Me.lblDed3.AutoSize = True
        Me.lblDed3.BackColor = System.Drawing.Color.Transparent
        Me.lblDed3.ContextMenuStrip = Me.MenuRename
        Me.lblDed3.ForeColor = System.Drawing.Color.Black
        Me.lblDed3.Location = New System.Drawing.Point(101, 378)
        Me.lblDed3.Name = "lblDed3"
        Me.lblDed3.Size = New System.Drawing.Size(33, 13)
        Me.lblDed3.TabIndex = 42
        Me.lblDed3.Tag = "Other Deduction 3 Label"
        Me.lblDed3.Text = "Ded3"
        Me.lblDed3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblDed3, "Right Click to Modify")
        '
        'lblDed3Amt
        '
        Me.lblDed3Amt.AutoSize = True
        Me.lblDed3Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDed3Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDed3Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblDed3Amt.Location = New System.Drawing.Point(142, 379)
        Me.lblDed3Amt.Name = "lblDed3Amt"
        Me.lblDed3Amt.Size = New System.Drawing.Size(53, 15)
        Me.lblDed3Amt.TabIndex = 41
        Me.lblDed3Amt.Tag = "Other Deduction 3 Amount"
        Me.lblDed3Amt.Text = "Ded3Amt"
        Me.lblDed3Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblDed3Amt, "Other Deduction 3")
        '
        'lblDed2
        '
        Me.lblDed2.AutoSize = True
        Me.lblDed2.BackColor = System.Drawing.Color.Transparent
        Me.lblDed2.ContextMenuStrip = Me.MenuRename
        Me.lblDed2.ForeColor = System.Drawing.Color.Black
        Me.lblDed2.Location = New System.Drawing.Point(101, 359)
        Me.lblDed2.Name = "lblDed2"
        Me.lblDed2.Size = New System.Drawing.Size(33, 13)
        Me.lblDed2.TabIndex = 40
        Me.lblDed2.Tag = "Other Deduction 2 Label"
        Me.lblDed2.Text = "Ded2"
        Me.lblDed2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblDed2, "Right Click to Modify")
        '
        'lblDed2Amt
        '
        Me.lblDed2Amt.AutoSize = True
        Me.lblDed2Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDed2Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDed2Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblDed2Amt.Location = New System.Drawing.Point(142, 360)
        Me.lblDed2Amt.Name = "lblDed2Amt"
        Me.lblDed2Amt.Size = New System.Drawing.Size(53, 15)
        Me.lblDed2Amt.TabIndex = 39
        Me.lblDed2Amt.Tag = "Other Deduction 2 Amount"
        Me.lblDed2Amt.Text = "Ded2Amt"
        Me.lblDed2Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblDed2Amt, "Other Deduction 2")
        '
        'lblDed1
        '
        Me.lblDed1.AutoSize = True
        Me.lblDed1.BackColor = System.Drawing.Color.Transparent
        Me.lblDed1.ContextMenuStrip = Me.MenuRename
        Me.lblDed1.ForeColor = System.Drawing.Color.Black
        Me.lblDed1.Location = New System.Drawing.Point(101, 340)
        Me.lblDed1.Name = "lblDed1"
        Me.lblDed1.Size = New System.Drawing.Size(33, 13)
        Me.lblDed1.TabIndex = 38
        Me.lblDed1.Tag = "Other Deduction 1 Label"
        Me.lblDed1.Text = "Ded1"
        Me.lblDed1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblDed1, "Right Click to Modify")
        '
        'lblDed1Amt
        '
        Me.lblDed1Amt.AutoSize = True
        Me.lblDed1Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblDed1Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDed1Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblDed1Amt.Location = New System.Drawing.Point(142, 341)
        Me.lblDed1Amt.Name = "lblDed1Amt"
        Me.lblDed1Amt.Size = New System.Drawing.Size(53, 15)
        Me.lblDed1Amt.TabIndex = 37
        Me.lblDed1Amt.Tag = "Other Deduction 1 Amount"
        Me.lblDed1Amt.Text = "Ded1Amt"
        Me.lblDed1Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblDed1Amt, "Other Deduction 1")
        '
        'lblYTDDed4
        '
        Me.lblYTDDed4.AutoSize = True
        Me.lblYTDDed4.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDDed4.ContextMenuStrip = Me.MenuRename
        Me.lblYTDDed4.ForeColor = System.Drawing.Color.Black
        Me.lblYTDDed4.Location = New System.Drawing.Point(317, 398)
        Me.lblYTDDed4.Name = "lblYTDDed4"
        Me.lblYTDDed4.Size = New System.Drawing.Size(58, 13)
        Me.lblYTDDed4.TabIndex = 60
        Me.lblYTDDed4.Tag = "YTD Other Deduction 4 Label"
        Me.lblYTDDed4.Text = "YTD Ded4"
        Me.lblYTDDed4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDDed4, "Right Click to Modify")
        '
        'lblYTDDed4Amt
        '
        Me.lblYTDDed4Amt.AutoSize = True
        Me.lblYTDDed4Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDDed4Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDDed4Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDDed4Amt.Location = New System.Drawing.Point(382, 398)
        Me.lblYTDDed4Amt.Name = "lblYTDDed4Amt"
        Me.lblYTDDed4Amt.Size = New System.Drawing.Size(78, 15)
        Me.lblYTDDed4Amt.TabIndex = 59
        Me.lblYTDDed4Amt.Tag = "YTD Other Deduction 4 Amount"
        Me.lblYTDDed4Amt.Text = "YTD Ded4Amt"
        Me.lblYTDDed4Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDDed4Amt, "YTD Other Deduction 4")
        '
        'lblYTDDed3
        '
        Me.lblYTDDed3.AutoSize = True
        Me.lblYTDDed3.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDDed3.ContextMenuStrip = Me.MenuRename
        Me.lblYTDDed3.ForeColor = System.Drawing.Color.Black
        Me.lblYTDDed3.Location = New System.Drawing.Point(317, 379)
        Me.lblYTDDed3.Name = "lblYTDDed3"
        Me.lblYTDDed3.Size = New System.Drawing.Size(58, 13)
        Me.lblYTDDed3.TabIndex = 58
        Me.lblYTDDed3.Tag = "YTD Other Deduction 3 Label"
        Me.lblYTDDed3.Text = "YTD Ded3"
        Me.lblYTDDed3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDDed3, "Right Click to Modify")
        '
        'lblYTDDed3Amt
        '
        Me.lblYTDDed3Amt.AutoSize = True
        Me.lblYTDDed3Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDDed3Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDDed3Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDDed3Amt.Location = New System.Drawing.Point(382, 379)
        Me.lblYTDDed3Amt.Name = "lblYTDDed3Amt"
        Me.lblYTDDed3Amt.Size = New System.Drawing.Size(78, 15)
        Me.lblYTDDed3Amt.TabIndex = 57
        Me.lblYTDDed3Amt.Tag = "YTD Other Deduction 3 Amount"
        Me.lblYTDDed3Amt.Text = "YTD Ded3Amt"
        Me.lblYTDDed3Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDDed3Amt, "YTD Other Deduction 3")
        '
        'lblYTDDed2
        '
        Me.lblYTDDed2.AutoSize = True
        Me.lblYTDDed2.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDDed2.ContextMenuStrip = Me.MenuRename
        Me.lblYTDDed2.ForeColor = System.Drawing.Color.Black
        Me.lblYTDDed2.Location = New System.Drawing.Point(317, 360)
        Me.lblYTDDed2.Name = "lblYTDDed2"
        Me.lblYTDDed2.Size = New System.Drawing.Size(58, 13)
        Me.lblYTDDed2.TabIndex = 56
        Me.lblYTDDed2.Tag = "YTD Other Deduction 2 Label"
        Me.lblYTDDed2.Text = "YTD Ded2"
        Me.lblYTDDed2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDDed2, "Right Click to Modify")
        '
        'lblYTDDed2Amt
        '
        Me.lblYTDDed2Amt.AutoSize = True
        Me.lblYTDDed2Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDDed2Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDDed2Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDDed2Amt.Location = New System.Drawing.Point(382, 360)
        Me.lblYTDDed2Amt.Name = "lblYTDDed2Amt"
        Me.lblYTDDed2Amt.Size = New System.Drawing.Size(78, 15)
        Me.lblYTDDed2Amt.TabIndex = 55
        Me.lblYTDDed2Amt.Tag = "YTD Other Deduction 2 Amount"
        Me.lblYTDDed2Amt.Text = "YTD Ded2Amt"
        Me.lblYTDDed2Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDDed2Amt, "YTD Other Deduction 2")
        '
        'lblYTDDed1
        '
        Me.lblYTDDed1.AutoSize = True
        Me.lblYTDDed1.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDDed1.ContextMenuStrip = Me.MenuRename
        Me.lblYTDDed1.ForeColor = System.Drawing.Color.Black
        Me.lblYTDDed1.Location = New System.Drawing.Point(317, 341)
        Me.lblYTDDed1.Name = "lblYTDDed1"
        Me.lblYTDDed1.Size = New System.Drawing.Size(58, 13)
        Me.lblYTDDed1.TabIndex = 54
        Me.lblYTDDed1.Tag = "YTD Other Deduction 1 Label"
        Me.lblYTDDed1.Text = "YTD Ded1"
        Me.lblYTDDed1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDDed1, "Right Click to Modify")
        '
        'lblYTDDed1Amt
        '
        Me.lblYTDDed1Amt.AutoSize = True
        Me.lblYTDDed1Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDDed1Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDDed1Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDDed1Amt.Location = New System.Drawing.Point(382, 341)
        Me.lblYTDDed1Amt.Name = "lblYTDDed1Amt"
        Me.lblYTDDed1Amt.Size = New System.Drawing.Size(78, 15)
        Me.lblYTDDed1Amt.TabIndex = 53
        Me.lblYTDDed1Amt.Tag = "YTD Other Deduction 1 Amount"
        Me.lblYTDDed1Amt.Text = "YTD Ded1Amt"
        Me.lblYTDDed1Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDDed1Amt, "YTD Other Deduction 1")
        '
        'lblYTDPreTax4
        '
        Me.lblYTDPreTax4.AutoSize = True
        Me.lblYTDPreTax4.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDPreTax4.ContextMenuStrip = Me.MenuRename
        Me.lblYTDPreTax4.ForeColor = System.Drawing.Color.Black
        Me.lblYTDPreTax4.Location = New System.Drawing.Point(303, 322)
        Me.lblYTDPreTax4.Name = "lblYTDPreTax4"
        Me.lblYTDPreTax4.Size = New System.Drawing.Size(72, 13)
        Me.lblYTDPreTax4.TabIndex = 52
        Me.lblYTDPreTax4.Tag = "YTD PreTax4 Label"
        Me.lblYTDPreTax4.Text = "YTD PreTax4"
        Me.lblYTDPreTax4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax4, "Right Click to Modify")
        '
        'lblYTDPreTax4Amt
        '
        Me.lblYTDPreTax4Amt.AutoSize = True
        Me.lblYTDPreTax4Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDPreTax4Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDPreTax4Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDPreTax4Amt.Location = New System.Drawing.Point(382, 322)
        Me.lblYTDPreTax4Amt.Name = "lblYTDPreTax4Amt"
        Me.lblYTDPreTax4Amt.Size = New System.Drawing.Size(92, 15)
        Me.lblYTDPreTax4Amt.TabIndex = 51
        Me.lblYTDPreTax4Amt.Tag = "YTD PreTax 4 Amount"
        Me.lblYTDPreTax4Amt.Text = "YTD PreTaxAmt4"
        Me.lblYTDPreTax4Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax4Amt, "YTD Pretax4 Deduction")
        '
        'lblYTDPreTax3
        '
        Me.lblYTDPreTax3.AutoSize = True
        Me.lblYTDPreTax3.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDPreTax3.ContextMenuStrip = Me.MenuRename
        Me.lblYTDPreTax3.ForeColor = System.Drawing.Color.Black
        Me.lblYTDPreTax3.Location = New System.Drawing.Point(303, 303)
        Me.lblYTDPreTax3.Name = "lblYTDPreTax3"
        Me.lblYTDPreTax3.Size = New System.Drawing.Size(72, 13)
        Me.lblYTDPreTax3.TabIndex = 50
        Me.lblYTDPreTax3.Tag = "YTD PreTax3 Label"
        Me.lblYTDPreTax3.Text = "YTD PreTax3"
        Me.lblYTDPreTax3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax3, "Right Click to Modify")
        '
        'lblYTDPreTax3Amt
        '
        Me.lblYTDPreTax3Amt.AutoSize = True
        Me.lblYTDPreTax3Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDPreTax3Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDPreTax3Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDPreTax3Amt.Location = New System.Drawing.Point(382, 303)
        Me.lblYTDPreTax3Amt.Name = "lblYTDPreTax3Amt"
        Me.lblYTDPreTax3Amt.Size = New System.Drawing.Size(92, 15)
        Me.lblYTDPreTax3Amt.TabIndex = 49
        Me.lblYTDPreTax3Amt.Tag = "YTD PreTax 3 Amount"
        Me.lblYTDPreTax3Amt.Text = "YTD PreTaxAmt3"
        Me.lblYTDPreTax3Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax3Amt, "YTD Pretax3 Deduction")
        '
        'lblYTDPreTax2
        '
        Me.lblYTDPreTax2.AutoSize = True
        Me.lblYTDPreTax2.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDPreTax2.ContextMenuStrip = Me.MenuRename
        Me.lblYTDPreTax2.ForeColor = System.Drawing.Color.Black
        Me.lblYTDPreTax2.Location = New System.Drawing.Point(303, 284)
        Me.lblYTDPreTax2.Name = "lblYTDPreTax2"
        Me.lblYTDPreTax2.Size = New System.Drawing.Size(72, 13)
        Me.lblYTDPreTax2.TabIndex = 48
        Me.lblYTDPreTax2.Tag = "YTD PreTax2 Label"
        Me.lblYTDPreTax2.Text = "YTD PreTax2"
        Me.lblYTDPreTax2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax2, "Right Click to Modify")
        '
        'lblYTDPreTax2Amt
        '
        Me.lblYTDPreTax2Amt.AutoSize = True
        Me.lblYTDPreTax2Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDPreTax2Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDPreTax2Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDPreTax2Amt.Location = New System.Drawing.Point(382, 284)
        Me.lblYTDPreTax2Amt.Name = "lblYTDPreTax2Amt"
        Me.lblYTDPreTax2Amt.Size = New System.Drawing.Size(92, 15)
        Me.lblYTDPreTax2Amt.TabIndex = 47
        Me.lblYTDPreTax2Amt.Tag = "YTD PreTax 2 Amount"
        Me.lblYTDPreTax2Amt.Text = "YTD PreTaxAmt2"
        Me.lblYTDPreTax2Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax2Amt, "YTD Pretax2 Deduction")
        '
        'lblYTDPreTax1
        '
        Me.lblYTDPreTax1.AutoSize = True
        Me.lblYTDPreTax1.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDPreTax1.ContextMenuStrip = Me.MenuRename
        Me.lblYTDPreTax1.ForeColor = System.Drawing.Color.Black
        Me.lblYTDPreTax1.Location = New System.Drawing.Point(303, 265)
        Me.lblYTDPreTax1.Name = "lblYTDPreTax1"
        Me.lblYTDPreTax1.Size = New System.Drawing.Size(72, 13)
        Me.lblYTDPreTax1.TabIndex = 46
        Me.lblYTDPreTax1.Tag = "YTD PreTax1 Label"
        Me.lblYTDPreTax1.Text = "YTD PreTax1"
        Me.lblYTDPreTax1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax1, "Right Click to Modify")
        '
        'lblYTDPreTax1Amt
        '
        Me.lblYTDPreTax1Amt.AutoSize = True
        Me.lblYTDPreTax1Amt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDPreTax1Amt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDPreTax1Amt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDPreTax1Amt.Location = New System.Drawing.Point(382, 265)
        Me.lblYTDPreTax1Amt.Name = "lblYTDPreTax1Amt"
        Me.lblYTDPreTax1Amt.Size = New System.Drawing.Size(92, 15)
        Me.lblYTDPreTax1Amt.TabIndex = 45
        Me.lblYTDPreTax1Amt.Tag = "YTD PreTax 1 Amount"
        Me.lblYTDPreTax1Amt.Text = "YTD PreTaxAmt1"
        Me.lblYTDPreTax1Amt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDPreTax1Amt, "YTD Pretax1 Deduction")
        '
        'lblAEIC
        '
        Me.lblAEIC.AutoSize = True
        Me.lblAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblAEIC.ContextMenuStrip = Me.MenuRename
        Me.lblAEIC.ForeColor = System.Drawing.Color.Black
        Me.lblAEIC.Location = New System.Drawing.Point(103, 150)
        Me.lblAEIC.Name = "lblAEIC"
        Me.lblAEIC.Size = New System.Drawing.Size(34, 13)
        Me.lblAEIC.TabIndex = 62
        Me.lblAEIC.Tag = "AEIC Amount Label"
        Me.lblAEIC.Text = "AEIC:"
        Me.lblAEIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblAEIC, "Right Click to Modify")
        '
        'lblAEICAmt
        '
        Me.lblAEICAmt.AutoSize = True
        Me.lblAEICAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblAEICAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAEICAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblAEICAmt.Location = New System.Drawing.Point(142, 151)
        Me.lblAEICAmt.Name = "lblAEICAmt"
        Me.lblAEICAmt.Size = New System.Drawing.Size(54, 15)
        Me.lblAEICAmt.TabIndex = 61
        Me.lblAEICAmt.Tag = "AEIC Amount"
        Me.lblAEICAmt.Text = "AEIC Amt"
        Me.lblAEICAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblAEICAmt, "AEIC Amount")
        '
        'lblYTDAEIC
        '
        Me.lblYTDAEIC.AutoSize = True
        Me.lblYTDAEIC.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDAEIC.ContextMenuStrip = Me.MenuRename
        Me.lblYTDAEIC.ForeColor = System.Drawing.Color.Black
        Me.lblYTDAEIC.Location = New System.Drawing.Point(319, 151)
        Me.lblYTDAEIC.Name = "lblYTDAEIC"
        Me.lblYTDAEIC.Size = New System.Drawing.Size(56, 13)
        Me.lblYTDAEIC.TabIndex = 64
        Me.lblYTDAEIC.Tag = "YTD AEIC Amount Label"
        Me.lblYTDAEIC.Text = "YTD AEIC"
        Me.lblYTDAEIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDAEIC, "Right Click to Modify")
        '
        'lblYTDAEICAmt
        '
        Me.lblYTDAEICAmt.AutoSize = True
        Me.lblYTDAEICAmt.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDAEICAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDAEICAmt.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDAEICAmt.Location = New System.Drawing.Point(382, 151)
        Me.lblYTDAEICAmt.Name = "lblYTDAEICAmt"
        Me.lblYTDAEICAmt.Size = New System.Drawing.Size(79, 15)
        Me.lblYTDAEICAmt.TabIndex = 63
        Me.lblYTDAEICAmt.Tag = "YTD AEIC Amount"
        Me.lblYTDAEICAmt.Text = "YTD AEIC Amt"
        Me.lblYTDAEICAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDAEICAmt, "YTD AEIC Amount")
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.BackColor = System.Drawing.Color.Transparent
        Me.lblState.ContextMenuStrip = Me.MenuRename
        Me.lblState.ForeColor = System.Drawing.Color.Black
        Me.lblState.Location = New System.Drawing.Point(102, 245)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 66
        Me.lblState.Tag = "State Tax Label"
        Me.lblState.Text = "State"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblState, "Right Click to Modify")
        '
        'lblStateTax
        '
        Me.lblStateTax.AutoSize = True
        Me.lblStateTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblStateTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStateTax.ForeColor = System.Drawing.Color.Navy
        Me.lblStateTax.Location = New System.Drawing.Point(142, 246)
        Me.lblStateTax.Name = "lblStateTax"
        Me.lblStateTax.Size = New System.Drawing.Size(55, 15)
        Me.lblStateTax.TabIndex = 65
        Me.lblStateTax.Tag = "State Tax Amount"
        Me.lblStateTax.Text = "State Tax"
        Me.lblStateTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblStateTax, "State Tax")
        '
        'lblYTDState
        '
        Me.lblYTDState.AutoSize = True
        Me.lblYTDState.BackColor = System.Drawing.Color.Transparent
        Me.lblYTDState.ContextMenuStrip = Me.MenuRename
        Me.lblYTDState.ForeColor = System.Drawing.Color.Black
        Me.lblYTDState.Location = New System.Drawing.Point(318, 246)
        Me.lblYTDState.Name = "lblYTDState"
        Me.lblYTDState.Size = New System.Drawing.Size(57, 13)
        Me.lblYTDState.TabIndex = 68
        Me.lblYTDState.Tag = "YTD State Tax Label"
        Me.lblYTDState.Text = "YTD State"
        Me.lblYTDState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.lblYTDState, "Right Click to Modify")
        '
        'lblYTDStateTax
        '
        Me.lblYTDStateTax.AutoSize = True
        Me.lblYTDStateTax.BackColor = System.Drawing.Color.FloralWhite
        Me.lblYTDStateTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYTDStateTax.ForeColor = System.Drawing.Color.Navy
        Me.lblYTDStateTax.Location = New System.Drawing.Point(382, 246)
        Me.lblYTDStateTax.Name = "lblYTDStateTax"
        Me.lblYTDStateTax.Size = New System.Drawing.Size(80, 15)
        Me.lblYTDStateTax.TabIndex = 67
        Me.lblYTDStateTax.Tag = "YTD State Tax Amount"
        Me.lblYTDStateTax.Text = "YTD State Tax"
        Me.lblYTDStateTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblYTDStateTax, "YTD State Tax")
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ToolTip1.ForeColor = System.Drawing.Color.White
        Me.ToolTip1.OwnerDraw = True
        '
        'lblWordAmount
        '
        Me.lblWordAmount.AutoSize = True
        Me.lblWordAmount.BackColor = System.Drawing.Color.FloralWhite
        Me.lblWordAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWordAmount.ForeColor = System.Drawing.Color.Navy
        Me.lblWordAmount.Location = New System.Drawing.Point(189, 96)
        Me.lblWordAmount.Name = "lblWordAmount"
        Me.lblWordAmount.Size = New System.Drawing.Size(40, 15)
        Me.lblWordAmount.TabIndex = 69
        Me.lblWordAmount.Tag = "Worded Check Amount"
        Me.lblWordAmount.Text = "Words"
        Me.ToolTip1.SetToolTip(Me.lblWordAmount, "Check Amount ")
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.ContextMenuStrip = Me.MenuRename
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(37, 36)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(82, 13)
        Me.lblCompanyName.TabIndex = 70
        Me.lblCompanyName.Tag = "Company Name"
        Me.lblCompanyName.Text = "Company Name"
        Me.ToolTip1.SetToolTip(Me.lblCompanyName, "Right Click to Modify")
        '
        'lblCompanyAddr1
        '
        Me.lblCompanyAddr1.AutoSize = True
        Me.lblCompanyAddr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyAddr1.ContextMenuStrip = Me.MenuRename
        Me.lblCompanyAddr1.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyAddr1.Location = New System.Drawing.Point(37, 58)
        Me.lblCompanyAddr1.Name = "lblCompanyAddr1"
        Me.lblCompanyAddr1.Size = New System.Drawing.Size(82, 13)
        Me.lblCompanyAddr1.TabIndex = 71
        Me.lblCompanyAddr1.Tag = "Company Addr1"
        Me.lblCompanyAddr1.Text = "Company Addr1"
        Me.ToolTip1.SetToolTip(Me.lblCompanyAddr1, "Right Click to Modify")
        '
        'lblCompanyAddr2
        '
        Me.lblCompanyAddr2.AutoSize = True
        Me.lblCompanyAddr2.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyAddr2.ContextMenuStrip = Me.MenuRename
        Me.lblCompanyAddr2.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyAddr2.Location = New System.Drawing.Point(37, 82)
        Me.lblCompanyAddr2.Name = "lblCompanyAddr2"
        Me.lblCompanyAddr2.Size = New System.Drawing.Size(82, 13)
        Me.lblCompanyAddr2.TabIndex = 72
        Me.lblCompanyAddr2.Tag = "Company Addr2"
        Me.lblCompanyAddr2.Text = "Company Addr2"
        Me.ToolTip1.SetToolTip(Me.lblCompanyAddr2, "Right Click to Modify")
        '
        'CheckPrintSettingsBindingSource
        '
        Me.CheckPrintSettingsBindingSource.DataMember = "CheckPrintSettings"
        Me.CheckPrintSettingsBindingSource.DataSource = Me.LordeTraDataSet
        '
        'LordeTraDataSet
        '
        Me.LordeTraDataSet.DataSetName = "LordeTraDataSet"
        Me.LordeTraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckPrintSettingsTableAdapter
        '
        Me.CheckPrintSettingsTableAdapter.ClearBeforeFill = True
        '
        'FormCheckPrint
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FloralWhite
        Me.ClientSize = New System.Drawing.Size(612, 468)
        Me.ContextMenuStrip = Me.ContextMenuForm
        Me.Controls.Add(Me.lblCompanyAddr2)
        Me.Controls.Add(Me.lblCompanyAddr1)
        Me.Controls.Add(Me.lblWordAmount)
        Me.Controls.Add(Me.lblYTDState)
        Me.Controls.Add(Me.lblCompanyName)
        Me.Controls.Add(Me.lblYTDStateTax)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblStateTax)
        Me.Controls.Add(Me.lblYTDAEIC)
        Me.Controls.Add(Me.lblYTDAEICAmt)
        Me.Controls.Add(Me.lblAEIC)
        Me.Controls.Add(Me.lblAEICAmt)
        Me.Controls.Add(Me.lblYTDDed4)
        Me.Controls.Add(Me.lblYTDDed4Amt)
        Me.Controls.Add(Me.lblYTDDed3)
        Me.Controls.Add(Me.lblYTDDed3Amt)
        Me.Controls.Add(Me.lblYTDDed2)
        Me.Controls.Add(Me.lblYTDDed2Amt)
        Me.Controls.Add(Me.lblYTDDed1)
        Me.Controls.Add(Me.lblYTDDed1Amt)
        Me.Controls.Add(Me.lblYTDPreTax4)
        Me.Controls.Add(Me.lblYTDPreTax4Amt)
        Me.Controls.Add(Me.lblYTDPreTax3)
        Me.Controls.Add(Me.lblYTDPreTax3Amt)
        Me.Controls.Add(Me.lblYTDPreTax2)
        Me.Controls.Add(Me.lblYTDPreTax2Amt)
        Me.Controls.Add(Me.lblYTDPreTax1)
        Me.Controls.Add(Me.lblYTDPreTax1Amt)
        Me.Controls.Add(Me.lblDed4)
        Me.Controls.Add(Me.lblDed4Amt)
        Me.Controls.Add(Me.lblDed3)
        Me.Controls.Add(Me.lblDed3Amt)
        Me.Controls.Add(Me.lblDed2)
        Me.Controls.Add(Me.lblDed2Amt)
        Me.Controls.Add(Me.lblDed1)
        Me.Controls.Add(Me.lblDed1Amt)
        Me.Controls.Add(Me.lblPreTax4)
        Me.Controls.Add(Me.lblPreTax4Amt)
        Me.Controls.Add(Me.lblPreTax3)
        Me.Controls.Add(Me.lblPreTax3Amt)
        Me.Controls.Add(Me.lblPreTax2)
        Me.Controls.Add(Me.lblPreTax2Amt)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblPreTax1)
        Me.Controls.Add(Me.lblPreTax1Amt)
        Me.Controls.Add(Me.lblYTDTips)
        Me.Controls.Add(Me.lblYTDTipAmt)
        Me.Controls.Add(Me.lblYTDMedi)
        Me.Controls.Add(Me.lblYTDMediTax)
        Me.Controls.Add(Me.lblYTDSS)
        Me.Controls.Add(Me.lblYTDSSTax)
        Me.Controls.Add(Me.lblYTDFed)
        Me.Controls.Add(Me.lblYTDFedTax)
        Me.Controls.Add(Me.lblYTDGross)
        Me.Controls.Add(Me.lblYTDGrossAmt)
        Me.Controls.Add(Me.lblTips)
        Me.Controls.Add(Me.lblTipAmt)
        Me.Controls.Add(Me.lblMedi)
        Me.Controls.Add(Me.lblMediTax)
        Me.Controls.Add(Me.lblSS)
        Me.Controls.Add(Me.lblSSTax)
        Me.Controls.Add(Me.lblFed)
        Me.Controls.Add(Me.lblFedTax)
        Me.Controls.Add(Me.lblGross)
        Me.Controls.Add(Me.lblGrossAmt)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblCheckDate)
        Me.Controls.Add(Me.lblCheckAmt)
        Me.Controls.Add(Me.lblPayee)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormCheckPrint"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print a Check"
        Me.ContextMenuForm.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MenuRename.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.CheckPrintSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
