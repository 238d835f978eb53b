<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeDetail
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
        Dim SSNLabel As System.Windows.Forms.Label
        Dim FirstNameLabel As System.Windows.Forms.Label
        Dim MILabel As System.Windows.Forms.Label
        Dim LastNameLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim HomePhoneLabel As System.Windows.Forms.Label
        Dim CellPhoneLabel As System.Windows.Forms.Label
        Dim DOBLabel As System.Windows.Forms.Label
        Dim TitleLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim HireDateLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        SSNLabel = New System.Windows.Forms.Label()
        Me.SSNTextBox = New System.Windows.Forms.MaskedTextBox()
        FirstNameLabel = New System.Windows.Forms.Label()
        Me.FirstNameTextBox = New System.Windows.Forms.TextBox()
        MILabel = New System.Windows.Forms.Label()
        Me.MITextBox = New System.Windows.Forms.TextBox()
        LastNameLabel = New System.Windows.Forms.Label()
        Me.LastNameTextBox = New System.Windows.Forms.TextBox()
        AddressLabel = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        CityLabel = New System.Windows.Forms.Label()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        StateLabel = New System.Windows.Forms.Label()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        ZipLabel = New System.Windows.Forms.Label()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        HomePhoneLabel = New System.Windows.Forms.Label()
        Me.HomePhoneTextBox = New System.Windows.Forms.MaskedTextBox()
        CellPhoneLabel = New System.Windows.Forms.Label()
        Me.CellPhoneTextBox = New System.Windows.Forms.MaskedTextBox()
        DOBLabel = New System.Windows.Forms.Label()
        Me.DOBDateTimePicker = New System.Windows.Forms.DateTimePicker()
        TitleLabel = New System.Windows.Forms.Label()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        StatusLabel = New System.Windows.Forms.Label()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        HireDateLabel = New System.Windows.Forms.Label()
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker()
        Me.TerminationDateLabel = New System.Windows.Forms.Label()
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker()
        NotesLabel = New System.Windows.Forms.Label()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSNLabel
        '
        SSNLabel.AutoSize = True
        SSNLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SSNLabel.ForeColor = System.Drawing.Color.SteelBlue
        SSNLabel.Location = New System.Drawing.Point(62, 18)
        SSNLabel.Name = "SSNLabel"
        SSNLabel.TabIndex = 0
        SSNLabel.Text = "SSN:"
        '
        'SSNTextBox
        '
        Me.SSNTextBox.BackColor = System.Drawing.Color.White
        Me.SSNTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSNTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.SSNTextBox.Location = New System.Drawing.Point(100, 15)
        Me.SSNTextBox.Mask = "000-00-0000"
        Me.SSNTextBox.Name = "SSNTextBox"
        Me.SSNTextBox.Size = New System.Drawing.Size(86, 22)
        Me.SSNTextBox.TabIndex = 1
        '
        'FirstNameLabel
        '
        FirstNameLabel.AutoSize = True
        FirstNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FirstNameLabel.ForeColor = System.Drawing.Color.SteelBlue
        FirstNameLabel.Location = New System.Drawing.Point(26, 48)
        FirstNameLabel.Name = "FirstNameLabel"
        FirstNameLabel.TabIndex = 2
        FirstNameLabel.Text = "First Name:"
        '
        'FirstNameTextBox
        '
        Me.FirstNameTextBox.BackColor = System.Drawing.Color.White
        Me.FirstNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.FirstNameTextBox.Location = New System.Drawing.Point(100, 45)
        Me.FirstNameTextBox.Name = "FirstNameTextBox"
        Me.FirstNameTextBox.Size = New System.Drawing.Size(120, 22)
        Me.FirstNameTextBox.TabIndex = 3
        '
        'MILabel
        '
        MILabel.AutoSize = True
        MILabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MILabel.ForeColor = System.Drawing.Color.SteelBlue
        MILabel.Location = New System.Drawing.Point(232, 48)
        MILabel.Name = "MILabel"
        MILabel.TabIndex = 4
        MILabel.Text = "MI:"
        '
        'MITextBox
        '
        Me.MITextBox.BackColor = System.Drawing.Color.White
        Me.MITextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MITextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.MITextBox.Location = New System.Drawing.Point(258, 45)
        Me.MITextBox.MaxLength = 1
        Me.MITextBox.Name = "MITextBox"
        Me.MITextBox.Size = New System.Drawing.Size(24, 22)
        Me.MITextBox.TabIndex = 5
        '
        'LastNameLabel
        '
        LastNameLabel.AutoSize = True
        LastNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LastNameLabel.ForeColor = System.Drawing.Color.SteelBlue
        LastNameLabel.Location = New System.Drawing.Point(26, 78)
        LastNameLabel.Name = "LastNameLabel"
        LastNameLabel.TabIndex = 6
        LastNameLabel.Text = "Last Name:"
        '
        'LastNameTextBox
        '
        Me.LastNameTextBox.BackColor = System.Drawing.Color.White
        Me.LastNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastNameTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LastNameTextBox.Location = New System.Drawing.Point(100, 75)
        Me.LastNameTextBox.Name = "LastNameTextBox"
        Me.LastNameTextBox.Size = New System.Drawing.Size(182, 22)
        Me.LastNameTextBox.TabIndex = 7
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AddressLabel.ForeColor = System.Drawing.Color.SteelBlue
        AddressLabel.Location = New System.Drawing.Point(38, 108)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.TabIndex = 8
        AddressLabel.Text = "Address:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.BackColor = System.Drawing.Color.White
        Me.AddressTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddressTextBox.Location = New System.Drawing.Point(100, 105)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(300, 22)
        Me.AddressTextBox.TabIndex = 9
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CityLabel.ForeColor = System.Drawing.Color.SteelBlue
        CityLabel.Location = New System.Drawing.Point(62, 138)
        CityLabel.Name = "CityLabel"
        CityLabel.TabIndex = 10
        CityLabel.Text = "City:"
        '
        'CityTextBox
        '
        Me.CityTextBox.BackColor = System.Drawing.Color.White
        Me.CityTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CityTextBox.Location = New System.Drawing.Point(100, 135)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(150, 22)
        Me.CityTextBox.TabIndex = 11
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StateLabel.ForeColor = System.Drawing.Color.SteelBlue
        StateLabel.Location = New System.Drawing.Point(260, 138)
        StateLabel.Name = "StateLabel"
        StateLabel.TabIndex = 12
        StateLabel.Text = "State:"
        '
        'StateTextBox
        '
        Me.StateTextBox.BackColor = System.Drawing.Color.White
        Me.StateTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.StateTextBox.Location = New System.Drawing.Point(300, 135)
        Me.StateTextBox.MaxLength = 2
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(30, 22)
        Me.StateTextBox.TabIndex = 13
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ZipLabel.ForeColor = System.Drawing.Color.SteelBlue
        ZipLabel.Location = New System.Drawing.Point(65, 168)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.TabIndex = 14
        ZipLabel.Text = "Zip:"
        '
        'ZipTextBox
        '
        Me.ZipTextBox.BackColor = System.Drawing.Color.White
        Me.ZipTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ZipTextBox.Location = New System.Drawing.Point(100, 165)
        Me.ZipTextBox.MaxLength = 10
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(80, 22)
        Me.ZipTextBox.TabIndex = 15
        '
        'HomePhoneLabel
        '
        HomePhoneLabel.AutoSize = True
        HomePhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HomePhoneLabel.ForeColor = System.Drawing.Color.SteelBlue
        HomePhoneLabel.Location = New System.Drawing.Point(19, 198)
        HomePhoneLabel.Name = "HomePhoneLabel"
        HomePhoneLabel.TabIndex = 16
        HomePhoneLabel.Text = "Home Phone:"
        '
        'HomePhoneTextBox
        '
        Me.HomePhoneTextBox.BackColor = System.Drawing.Color.White
        Me.HomePhoneTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.HomePhoneTextBox.Location = New System.Drawing.Point(100, 195)
        Me.HomePhoneTextBox.Mask = "(999) 000-0000"
        Me.HomePhoneTextBox.Name = "HomePhoneTextBox"
        Me.HomePhoneTextBox.Size = New System.Drawing.Size(98, 22)
        Me.HomePhoneTextBox.TabIndex = 17
        '
        'CellPhoneLabel
        '
        CellPhoneLabel.AutoSize = True
        CellPhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CellPhoneLabel.ForeColor = System.Drawing.Color.SteelBlue
        CellPhoneLabel.Location = New System.Drawing.Point(228, 198)
        CellPhoneLabel.Name = "CellPhoneLabel"
        CellPhoneLabel.TabIndex = 18
        CellPhoneLabel.Text = "Cell Phone:"
        '
        'CellPhoneTextBox
        '
        Me.CellPhoneTextBox.BackColor = System.Drawing.Color.White
        Me.CellPhoneTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhoneTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.CellPhoneTextBox.Location = New System.Drawing.Point(300, 195)
        Me.CellPhoneTextBox.Mask = "(999) 000-0000"
        Me.CellPhoneTextBox.Name = "CellPhoneTextBox"
        Me.CellPhoneTextBox.Size = New System.Drawing.Size(98, 22)
        Me.CellPhoneTextBox.TabIndex = 19
        '
        'DOBLabel
        '
        DOBLabel.AutoSize = True
        DOBLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DOBLabel.ForeColor = System.Drawing.Color.SteelBlue
        DOBLabel.Location = New System.Drawing.Point(58, 228)
        DOBLabel.Name = "DOBLabel"
        DOBLabel.TabIndex = 20
        DOBLabel.Text = "DOB:"
        '
        'DOBDateTimePicker
        '
        Me.DOBDateTimePicker.BackColor = System.Drawing.Color.White
        Me.DOBDateTimePicker.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DOBDateTimePicker.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOBDateTimePicker.ForeColor = System.Drawing.Color.DarkBlue
        Me.DOBDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DOBDateTimePicker.Location = New System.Drawing.Point(100, 225)
        Me.DOBDateTimePicker.Name = "DOBDateTimePicker"
        Me.DOBDateTimePicker.Size = New System.Drawing.Size(96, 22)
        Me.DOBDateTimePicker.TabIndex = 21
        '
        'TitleLabel
        '
        TitleLabel.AutoSize = True
        TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TitleLabel.ForeColor = System.Drawing.Color.SteelBlue
        TitleLabel.Location = New System.Drawing.Point(260, 228)
        TitleLabel.Name = "TitleLabel"
        TitleLabel.TabIndex = 22
        TitleLabel.Text = "Title:"
        '
        'TitleTextBox
        '
        Me.TitleTextBox.BackColor = System.Drawing.Color.White
        Me.TitleTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.TitleTextBox.Location = New System.Drawing.Point(300, 225)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TitleTextBox.TabIndex = 23
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StatusLabel.ForeColor = System.Drawing.Color.SteelBlue
        StatusLabel.Location = New System.Drawing.Point(48, 258)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.TabIndex = 24
        StatusLabel.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.BackColor = System.Drawing.Color.White
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatus.ForeColor = System.Drawing.Color.DarkBlue
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"Active", "Resigned", "Laid Off", "Terminated", "Applicant"})
        Me.cboStatus.Location = New System.Drawing.Point(100, 255)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(114, 24)
        Me.cboStatus.TabIndex = 25
        '
        'HireDateLabel
        '
        HireDateLabel.AutoSize = True
        HireDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HireDateLabel.ForeColor = System.Drawing.Color.SteelBlue
        HireDateLabel.Location = New System.Drawing.Point(232, 258)
        HireDateLabel.Name = "HireDateLabel"
        HireDateLabel.TabIndex = 26
        HireDateLabel.Text = "Hire Date:"
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.BackColor = System.Drawing.Color.White
        Me.DateTimePickerStart.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerStart.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerStart.ForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerStart.Location = New System.Drawing.Point(300, 255)
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        Me.DateTimePickerStart.Size = New System.Drawing.Size(96, 22)
        Me.DateTimePickerStart.TabIndex = 27
        '
        'TerminationDateLabel
        '
        Me.TerminationDateLabel.AutoSize = True
        Me.TerminationDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminationDateLabel.ForeColor = System.Drawing.Color.SteelBlue
        Me.TerminationDateLabel.Location = New System.Drawing.Point(191, 288)
        Me.TerminationDateLabel.Name = "TerminationDateLabel"
        Me.TerminationDateLabel.TabIndex = 28
        Me.TerminationDateLabel.Text = "Termination Date:"
        Me.TerminationDateLabel.Visible = False
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.BackColor = System.Drawing.Color.White
        Me.DateTimePickerEnd.CalendarForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerEnd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerEnd.ForeColor = System.Drawing.Color.DarkBlue
        Me.DateTimePickerEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEnd.Location = New System.Drawing.Point(300, 285)
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        Me.DateTimePickerEnd.Size = New System.Drawing.Size(96, 22)
        Me.DateTimePickerEnd.TabIndex = 29
        Me.DateTimePickerEnd.Visible = False
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.ForeColor = System.Drawing.Color.SteelBlue
        NotesLabel.Location = New System.Drawing.Point(50, 318)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.TabIndex = 30
        NotesLabel.Text = "Notes:"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.BackColor = System.Drawing.Color.GhostWhite
        Me.NotesTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.NotesTextBox.Location = New System.Drawing.Point(100, 315)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(300, 70)
        Me.NotesTextBox.TabIndex = 31
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(254, 397)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 32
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
        'EmployeeDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(414, 435)
        Me.Controls.Add(SSNLabel)
        Me.Controls.Add(Me.SSNTextBox)
        Me.Controls.Add(FirstNameLabel)
        Me.Controls.Add(Me.FirstNameTextBox)
        Me.Controls.Add(MILabel)
        Me.Controls.Add(Me.MITextBox)
        Me.Controls.Add(LastNameLabel)
        Me.Controls.Add(Me.LastNameTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(ZipLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(HomePhoneLabel)
        Me.Controls.Add(Me.HomePhoneTextBox)
        Me.Controls.Add(CellPhoneLabel)
        Me.Controls.Add(Me.CellPhoneTextBox)
        Me.Controls.Add(DOBLabel)
        Me.Controls.Add(Me.DOBDateTimePicker)
        Me.Controls.Add(TitleLabel)
        Me.Controls.Add(Me.TitleTextBox)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(HireDateLabel)
        Me.Controls.Add(Me.DateTimePickerStart)
        Me.Controls.Add(Me.TerminationDateLabel)
        Me.Controls.Add(Me.DateTimePickerEnd)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EmployeeDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Employee Detail"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SSNTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MITextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HomePhoneTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CellPhoneTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DOBDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents TerminationDateLabel As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
