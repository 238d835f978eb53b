<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formCheckPrintFields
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
        Me.btnHide = New System.Windows.Forms.Button
        Me.btnShow = New System.Windows.Forms.Button
        Me.lstVisible = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.btnDone = New System.Windows.Forms.Button
        Me.NumericOffset = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.grp3part = New System.Windows.Forms.GroupBox
        Me.ThreePartCheckCheckBox = New System.Windows.Forms.CheckBox
        CType(Me.NumericOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp3part.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnHide
        '
        Me.btnHide.BackColor = System.Drawing.Color.Transparent
        Me.btnHide.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHide.ForeColor = System.Drawing.Color.Black
        Me.btnHide.Location = New System.Drawing.Point(335, 12)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(58, 24)
        Me.btnHide.TabIndex = 2
        Me.btnHide.Text = "Hide"
        Me.btnHide.UseVisualStyleBackColor = False
        '
        'btnShow
        '
        Me.btnShow.BackColor = System.Drawing.Color.Transparent
        Me.btnShow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.ForeColor = System.Drawing.Color.Black
        Me.btnShow.Location = New System.Drawing.Point(275, 12)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(58, 24)
        Me.btnShow.TabIndex = 3
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = False
        '
        'lstVisible
        '
        Me.lstVisible.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstVisible.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstVisible.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstVisible.HideSelection = False
        Me.lstVisible.Location = New System.Drawing.Point(0, 2)
        Me.lstVisible.MultiSelect = False
        Me.lstVisible.Name = "lstVisible"
        Me.lstVisible.Size = New System.Drawing.Size(266, 218)
        Me.lstVisible.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstVisible.TabIndex = 4
        Me.lstVisible.UseCompatibleStateImageBehavior = False
        Me.lstVisible.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Visible Fields"
        Me.ColumnHeader1.Width = 188
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.Transparent
        Me.btnDone.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.ForeColor = System.Drawing.Color.Black
        Me.btnDone.Location = New System.Drawing.Point(310, 174)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(58, 24)
        Me.btnDone.TabIndex = 5
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = False
        '
        'NumericOffset
        '
        Me.NumericOffset.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericOffset.Location = New System.Drawing.Point(44, 45)
        Me.NumericOffset.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericOffset.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericOffset.Name = "NumericOffset"
        Me.NumericOffset.Size = New System.Drawing.Size(47, 20)
        Me.NumericOffset.TabIndex = 7
        Me.NumericOffset.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Offset"
        '
        'grp3part
        '
        Me.grp3part.Controls.Add(Me.ThreePartCheckCheckBox)
        Me.grp3part.Controls.Add(Me.Label1)
        Me.grp3part.Controls.Add(Me.NumericOffset)
        Me.grp3part.Location = New System.Drawing.Point(272, 71)
        Me.grp3part.Name = "grp3part"
        Me.grp3part.Size = New System.Drawing.Size(129, 80)
        Me.grp3part.TabIndex = 9
        Me.grp3part.TabStop = False
        Me.grp3part.Text = "Print 3 part check"
        '
        'ThreePartCheckCheckBox
        '
        Me.ThreePartCheckCheckBox.Location = New System.Drawing.Point(45, 18)
        Me.ThreePartCheckCheckBox.Name = "ThreePartCheckCheckBox"
        Me.ThreePartCheckCheckBox.Size = New System.Drawing.Size(44, 24)
        Me.ThreePartCheckCheckBox.TabIndex = 10
        Me.ThreePartCheckCheckBox.Text = "Yes"
        Me.ThreePartCheckCheckBox.UseVisualStyleBackColor = True
        '
        'formCheckPrintFields
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CancelButton = Me.btnDone
        Me.ClientSize = New System.Drawing.Size(404, 222)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp3part)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.lstVisible)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnHide)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formCheckPrintFields"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Show/Hide Paycheck Items"
        CType(Me.NumericOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp3part.ResumeLayout(False)
        Me.grp3part.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnHide As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents lstVisible As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents NumericOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grp3part As System.Windows.Forms.GroupBox
    Friend WithEvents ThreePartCheckCheckBox As System.Windows.Forms.CheckBox
End Class
