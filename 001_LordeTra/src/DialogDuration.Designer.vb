<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogDuration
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.rdioYear = New System.Windows.Forms.RadioButton
        Me.rdio4thQTR = New System.Windows.Forms.RadioButton
        Me.rdio3rdQTR = New System.Windows.Forms.RadioButton
        Me.rdio1stQTR = New System.Windows.Forms.RadioButton
        Me.rdio2ndQTR = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.Color.Transparent
        Me.OK_Button.Location = New System.Drawing.Point(91, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.Color.Transparent
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(8, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'rdioYear
        '
        Me.rdioYear.AutoSize = True
        Me.rdioYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdioYear.Location = New System.Drawing.Point(35, 0)
        Me.rdioYear.Name = "rdioYear"
        Me.rdioYear.Size = New System.Drawing.Size(50, 19)
        Me.rdioYear.TabIndex = 1
        Me.rdioYear.TabStop = True
        Me.rdioYear.Text = "Year"
        Me.rdioYear.Checked = True
        Me.rdioYear.UseVisualStyleBackColor = True
        '
        'rdio4thQTR
        '
        Me.rdio4thQTR.AutoSize = True
        Me.rdio4thQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio4thQTR.Location = New System.Drawing.Point(35, 19)
        Me.rdio4thQTR.Name = "rdio4thQTR"
        Me.rdio4thQTR.Size = New System.Drawing.Size(86, 19)
        Me.rdio4thQTR.TabIndex = 2
        Me.rdio4thQTR.TabStop = True
        Me.rdio4thQTR.Text = "4th Quarter"
        Me.rdio4thQTR.UseVisualStyleBackColor = True
        '
        'rdio3rdQTR
        '
        Me.rdio3rdQTR.AutoSize = True
        Me.rdio3rdQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio3rdQTR.Location = New System.Drawing.Point(35, 38)
        Me.rdio3rdQTR.Name = "rdio3rdQTR"
        Me.rdio3rdQTR.Size = New System.Drawing.Size(87, 19)
        Me.rdio3rdQTR.TabIndex = 3
        Me.rdio3rdQTR.TabStop = True
        Me.rdio3rdQTR.Text = "3rd Quarter"
        Me.rdio3rdQTR.UseVisualStyleBackColor = True
        '
        'rdio1stQTR
        '
        Me.rdio1stQTR.AutoSize = True
        Me.rdio1stQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio1stQTR.Location = New System.Drawing.Point(35, 76)
        Me.rdio1stQTR.Name = "rdio1stQTR"
        Me.rdio1stQTR.Size = New System.Drawing.Size(86, 19)
        Me.rdio1stQTR.TabIndex = 5
        Me.rdio1stQTR.TabStop = True
        Me.rdio1stQTR.Text = "1st Quarter"
        Me.rdio1stQTR.UseVisualStyleBackColor = True
        '
        'rdio2ndQTR
        '
        Me.rdio2ndQTR.AutoSize = True
        Me.rdio2ndQTR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdio2ndQTR.Location = New System.Drawing.Point(35, 57)
        Me.rdio2ndQTR.Name = "rdio2ndQTR"
        Me.rdio2ndQTR.Size = New System.Drawing.Size(90, 19)
        Me.rdio2ndQTR.TabIndex = 4
        Me.rdio2ndQTR.TabStop = True
        Me.rdio2ndQTR.Text = "2nd Quarter"
        Me.rdio2ndQTR.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 105)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(167, 32)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdio4thQTR)
        Me.Panel1.Controls.Add(Me.rdioYear)
        Me.Panel1.Controls.Add(Me.rdio1stQTR)
        Me.Panel1.Controls.Add(Me.rdio3rdQTR)
        Me.Panel1.Controls.Add(Me.rdio2ndQTR)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(167, 105)
        Me.Panel1.TabIndex = 7
        '
        'DialogDuration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(167, 137)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogDuration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Duration"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents rdioYear As System.Windows.Forms.RadioButton
    Friend WithEvents rdio4thQTR As System.Windows.Forms.RadioButton
    Friend WithEvents rdio3rdQTR As System.Windows.Forms.RadioButton
    Friend WithEvents rdio1stQTR As System.Windows.Forms.RadioButton
    Friend WithEvents rdio2ndQTR As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
