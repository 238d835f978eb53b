<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EzPayroll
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.BackupDatabaseMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreDatabaseMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FileSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeesMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.PayChecksMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CurrentEmployeesMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FormerEmployeesMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ApplicantsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FeedbackMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.FreeTrialMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.btnEmployees = New System.Windows.Forms.ToolStripButton
        Me.btnPayChecks = New System.Windows.Forms.ToolStripButton
        Me.btnCalcDefaults = New System.Windows.Forms.ToolStripButton
        Me.btnStateSubscriber = New System.Windows.Forms.ToolStripButton
        Me.btnNotaStateSubscriber = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDatabaseMenu, Me.RestoreDatabaseMenu, Me.FileSeparator, Me.ExitMenu})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "&File"
        '
        'BackupDatabaseMenu
        '
        Me.BackupDatabaseMenu.Name = "BackupDatabaseMenu"
        Me.BackupDatabaseMenu.Text = "&Backup Database..."
        '
        'RestoreDatabaseMenu
        '
        Me.RestoreDatabaseMenu.Name = "RestoreDatabaseMenu"
        Me.RestoreDatabaseMenu.Text = "&Restore Database..."
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Text = "E&xit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeesMenu, Me.PayChecksMenu, Me.ViewSeparator, Me.CurrentEmployeesMenu, Me.FormerEmployeesMenu, Me.ApplicantsMenu})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Text = "&View"
        '
        'EmployeesMenu
        '
        Me.EmployeesMenu.Name = "EmployeesMenu"
        Me.EmployeesMenu.Text = "&Employees"
        '
        'PayChecksMenu
        '
        Me.PayChecksMenu.Name = "PayChecksMenu"
        Me.PayChecksMenu.Text = "&Paychecks"
        '
        'CurrentEmployeesMenu
        '
        Me.CurrentEmployeesMenu.Name = "CurrentEmployeesMenu"
        Me.CurrentEmployeesMenu.Tag = "Current"
        Me.CurrentEmployeesMenu.Text = "&Current Employees"
        '
        'FormerEmployeesMenu
        '
        Me.FormerEmployeesMenu.Name = "FormerEmployeesMenu"
        Me.FormerEmployeesMenu.Tag = "Former"
        Me.FormerEmployeesMenu.Text = "&Former Employees"
        '
        'ApplicantsMenu
        '
        Me.ApplicantsMenu.Name = "ApplicantsMenu"
        Me.ApplicantsMenu.Tag = "Applicant"
        Me.ApplicantsMenu.Text = "&Applicants"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeedbackMenu, Me.FreeTrialMenu, Me.HelpSeparator, Me.AboutMenu})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Text = "&Help"
        '
        'FeedbackMenu
        '
        Me.FeedbackMenu.Name = "FeedbackMenu"
        Me.FeedbackMenu.Text = "Send &Feedback..."
        '
        'FreeTrialMenu
        '
        Me.FreeTrialMenu.Name = "FreeTrialMenu"
        Me.FreeTrialMenu.Text = "Start a Free LordeTra &Plus Trial..."
        '
        'AboutMenu
        '
        Me.AboutMenu.Name = "AboutMenu"
        Me.AboutMenu.Text = "&About LordeTra"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnEmployees, Me.btnPayChecks, Me.btnCalcDefaults, Me.btnStateSubscriber, Me.btnNotaStateSubscriber})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1016, 25)
        Me.ToolStrip.TabIndex = 1
        '
        'btnEmployees
        '
        Me.btnEmployees.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEmployees.Name = "btnEmployees"
        Me.btnEmployees.Text = "Employees"
        '
        'btnPayChecks
        '
        Me.btnPayChecks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnPayChecks.Name = "btnPayChecks"
        Me.btnPayChecks.Text = "Paychecks"
        '
        'btnCalcDefaults
        '
        Me.btnCalcDefaults.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCalcDefaults.Name = "btnCalcDefaults"
        Me.btnCalcDefaults.Text = "Tax Calculation Defaults"
        Me.btnCalcDefaults.Visible = False
        '
        'btnStateSubscriber
        '
        Me.btnStateSubscriber.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnStateSubscriber.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnStateSubscriber.Name = "btnStateSubscriber"
        Me.btnStateSubscriber.Text = "State Subscriber"
        Me.btnStateSubscriber.Visible = False
        '
        'btnNotaStateSubscriber
        '
        Me.btnNotaStateSubscriber.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnNotaStateSubscriber.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnNotaStateSubscriber.Name = "btnNotaStateSubscriber"
        Me.btnNotaStateSubscriber.Text = "No State Subscription"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "XML Backup File|*.xml"
        Me.SaveFileDialog1.Title = "Backup Database To.."
        '
        'EzPayroll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 700)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "EzPayroll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LordeTra"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupDatabaseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDatabaseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayChecksMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CurrentEmployeesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormerEmployeesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplicantsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeTrialMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents btnEmployees As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPayChecks As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCalcDefaults As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnStateSubscriber As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNotaStateSubscriber As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
