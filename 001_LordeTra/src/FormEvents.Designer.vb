<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEvents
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
        Me.lblEmpName = New System.Windows.Forms.Label()
        Me.lblEventDate = New System.Windows.Forms.Label()
        Me.EventDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblEventDesc = New System.Windows.Forms.Label()
        Me.EventDescTextBox = New System.Windows.Forms.TextBox()
        Me.AutoDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LordeTraDataSet = New LordeTra.LordeTraDataSet()
        Me.EventsTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.EventsTableAdapter()
        Me.EmployeesTableAdapter = New LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEmpName
        '
        Me.lblEmpName.AutoSize = True
        Me.lblEmpName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpName.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblEmpName.Location = New System.Drawing.Point(12, 12)
        Me.lblEmpName.Name = "lblEmpName"
        Me.lblEmpName.Size = New System.Drawing.Size(0, 16)
        Me.lblEmpName.TabIndex = 0
        '
        'lblEventDate
        '
        Me.lblEventDate.AutoSize = True
        Me.lblEventDate.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEventDate.Location = New System.Drawing.Point(12, 44)
        Me.lblEventDate.Name = "lblEventDate"
        Me.lblEventDate.Size = New System.Drawing.Size(33, 13)
        Me.lblEventDate.TabIndex = 1
        Me.lblEventDate.Text = "Date:"
        '
        'EventDateTimePicker
        '
        Me.EventDateTimePicker.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.EventDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EventDateTimePicker.Location = New System.Drawing.Point(87, 40)
        Me.EventDateTimePicker.Name = "EventDateTimePicker"
        Me.EventDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.EventDateTimePicker.TabIndex = 2
        '
        'lblEventDesc
        '
        Me.lblEventDesc.AutoSize = True
        Me.lblEventDesc.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEventDesc.Location = New System.Drawing.Point(12, 72)
        Me.lblEventDesc.Name = "lblEventDesc"
        Me.lblEventDesc.Size = New System.Drawing.Size(63, 13)
        Me.lblEventDesc.TabIndex = 3
        Me.lblEventDesc.Text = "Description:"
        '
        'EventDescTextBox
        '
        Me.EventDescTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.EventDescTextBox.Location = New System.Drawing.Point(87, 69)
        Me.EventDescTextBox.Multiline = True
        Me.EventDescTextBox.Name = "EventDescTextBox"
        Me.EventDescTextBox.Size = New System.Drawing.Size(285, 60)
        Me.EventDescTextBox.TabIndex = 4
        '
        'AutoDeleteCheckBox
        '
        Me.AutoDeleteCheckBox.AutoSize = True
        Me.AutoDeleteCheckBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.AutoDeleteCheckBox.Location = New System.Drawing.Point(87, 138)
        Me.AutoDeleteCheckBox.Name = "AutoDeleteCheckBox"
        Me.AutoDeleteCheckBox.Size = New System.Drawing.Size(246, 17)
        Me.AutoDeleteCheckBox.TabIndex = 5
        Me.AutoDeleteCheckBox.Text = "Delete this event automatically once it is past"
        Me.AutoDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(226, 166)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 6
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
        'LordeTraDataSet
        '
        Me.LordeTraDataSet.DataSetName = "LordeTraDataSet"
        Me.LordeTraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EventsTableAdapter
        '
        Me.EventsTableAdapter.ClearBeforeFill = True
        '
        'EmployeesTableAdapter
        '
        Me.EmployeesTableAdapter.ClearBeforeFill = True
        '
        'FormEvents
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(384, 207)
        Me.Controls.Add(Me.lblEmpName)
        Me.Controls.Add(Me.lblEventDate)
        Me.Controls.Add(Me.EventDateTimePicker)
        Me.Controls.Add(Me.lblEventDesc)
        Me.Controls.Add(Me.EventDescTextBox)
        Me.Controls.Add(Me.AutoDeleteCheckBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEvents"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Event"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.LordeTraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEmpName As System.Windows.Forms.Label
    Friend WithEvents lblEventDate As System.Windows.Forms.Label
    Friend WithEvents EventDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblEventDesc As System.Windows.Forms.Label
    Friend WithEvents EventDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoDeleteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LordeTraDataSet As LordeTra.LordeTraDataSet
    Friend WithEvents EventsTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EventsTableAdapter
    Friend WithEvents EmployeesTableAdapter As LordeTra.LordeTraDataSetTableAdapters.EmployeesTableAdapter
End Class
