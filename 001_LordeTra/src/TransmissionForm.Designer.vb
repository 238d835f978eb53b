<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransmissionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransmissionForm))
        Me.PanelConnecting = New System.Windows.Forms.Panel()
        Me.picConnect = New System.Windows.Forms.PictureBox()
        Me.picConnect2 = New System.Windows.Forms.PictureBox()
        Me.btnTryAgain = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupButtons = New System.Windows.Forms.GroupBox()
        Me.PanelConnecting.SuspendLayout()
        CType(Me.picConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picConnect2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelConnecting
        '
        Me.PanelConnecting.BackColor = System.Drawing.Color.Transparent
        Me.PanelConnecting.Controls.Add(Me.picConnect)
        Me.PanelConnecting.Controls.Add(Me.picConnect2)
        Me.PanelConnecting.Location = New System.Drawing.Point(34, 115)
        Me.PanelConnecting.Name = "PanelConnecting"
        Me.PanelConnecting.Size = New System.Drawing.Size(206, 26)
        Me.PanelConnecting.TabIndex = 5
        Me.PanelConnecting.Visible = False
        '
        'picConnect
        '
        Me.picConnect.Image = CType(resources.GetObject("picConnect.Image"), System.Drawing.Image)
        Me.picConnect.Location = New System.Drawing.Point(1, 15)
        Me.picConnect.Name = "picConnect"
        Me.picConnect.Size = New System.Drawing.Size(410, 4)
        Me.picConnect.TabIndex = 9
        Me.picConnect.TabStop = False
        '
        'picConnect2
        '
        Me.picConnect2.Image = CType(resources.GetObject("picConnect2.Image"), System.Drawing.Image)
        Me.picConnect2.Location = New System.Drawing.Point(-405, 15)
        Me.picConnect2.Name = "picConnect2"
        Me.picConnect2.Size = New System.Drawing.Size(410, 4)
        Me.picConnect2.TabIndex = 8
        Me.picConnect2.TabStop = False
        '
        'btnTryAgain
        '
        Me.btnTryAgain.Location = New System.Drawing.Point(78, 12)
        Me.btnTryAgain.Name = "btnTryAgain"
        Me.btnTryAgain.Size = New System.Drawing.Size(75, 25)
        Me.btnTryAgain.TabIndex = 4
        Me.btnTryAgain.Text = "Try Again"
        Me.btnTryAgain.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(2, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Navy
        Me.lblMsg.Location = New System.Drawing.Point(0, 146)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(276, 24)
        Me.lblMsg.TabIndex = 7
        Me.lblMsg.Text = "Checking your Free Trial Status"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 70
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 30)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "LordeTra"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupButtons
        '
        Me.GroupButtons.BackColor = System.Drawing.Color.Transparent
        Me.GroupButtons.Controls.Add(Me.btnCancel)
        Me.GroupButtons.Controls.Add(Me.btnTryAgain)
        Me.GroupButtons.Location = New System.Drawing.Point(61, 64)
        Me.GroupButtons.Name = "GroupButtons"
        Me.GroupButtons.Size = New System.Drawing.Size(156, 42)
        Me.GroupButtons.TabIndex = 9
        Me.GroupButtons.TabStop = False
        Me.GroupButtons.Visible = False
        '
        'TransmissionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(278, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupButtons)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.PanelConnecting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TransmissionForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Fibonacci"
        Me.TopMost = True
        Me.PanelConnecting.ResumeLayout(False)
        CType(Me.picConnect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picConnect2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelConnecting As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnTryAgain As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents picConnect2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picConnect As System.Windows.Forms.PictureBox
    Friend WithEvents GroupButtons As System.Windows.Forms.GroupBox
End Class
