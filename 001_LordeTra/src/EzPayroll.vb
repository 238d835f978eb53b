''' <summary>
''' The main window. Its first MDI child is the employee screen of the edition, Main or MainPrem;
''' the paychecks screen opens as the second.
''' </summary>
Public Class EzPayroll

    ''' <summary>
    ''' Order matters here: the ControlAdded handler is attached before ShowEmployees is called
    ''' below, so the first employee screen added to the MDI client also goes through
    ''' EnableFormatting.
    ''' </summary>
    Private Sub EzPayroll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The StartMaximized setting is applied before any child window is shown.
            If My.Settings.StartMaximized Then Me.WindowState = FormWindowState.Maximized
            ' Every screen's bindings format as its designer asks, from before the screen loads.
            AddHandler Controls.OfType(Of MdiClient)().First().ControlAdded, Sub(s, a) EnableFormatting(a.Control)
            ' isPremium decides both the view menu items below and which employee screen
            ' ShowEmployees opens.
            ShowUsageStatus(isPremium, False)
            ' The employee views apply to the Plus screen only.
            ViewSeparator.Visible = isPremium
            CurrentEmployeesMenu.Visible = isPremium
            FormerEmployeesMenu.Visible = isPremium
            ApplicantsMenu.Visible = isPremium
            ' ShowEmployees comes last, after the menus for the edition are set.
            ShowEmployees()
        Catch ex As Exception
            ReportError("EzPayroll Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' An open MDI child is never opened twice: MdiChildren(0), the child opened first, is brought
    ''' forward instead. With no child open, the edition decides between MainPrem and Main.
    ''' </summary>
    Private Sub ShowEmployees()
        If MdiChildren.Length > 0 Then
            MdiChildren(0).Activate()
        ElseIf isPremium Then
            ' MainPrem and Main are the forms' default instances, so every call here and in the
            ' menu handlers reaches the same window.
            MainPrem.MdiParent = Me
            MainPrem.Show()
        Else
            Main.MdiParent = Me
            Main.Show()
        End If
    End Sub

    ''' <summary>
    ''' The menu item and the toolbar button share this handler.
    ''' </summary>
    Private Sub EmployeesMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeesMenu.Click, btnEmployees.Click
        Try
            ShowEmployees()
        Catch ex As Exception
            ReportError("EzPayroll Employees line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Both editions open PayChecksPrem. Show does nothing new on a form already shown, so Activate
    ''' is what brings an open paychecks screen to the front.
    ''' </summary>
    Private Sub PayChecksMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayChecksMenu.Click, btnPayChecks.Click
        Try
            ' The employee screen comes first, so the paychecks screen is the second child.
            If MdiChildren.Length = 0 Then ShowEmployees()
            PayChecksPrem.MdiParent = Me
            PayChecksPrem.Show()
            PayChecksPrem.Activate()
        Catch ex As Exception
            ReportError("EzPayroll PayChecks line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' When the last child closes, ActiveMdiChild is Nothing, and TypeOf Nothing Is MainPrem is
    ''' False, so the button is hidden then as well.
    ''' </summary>
    Private Sub EzPayroll_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        ' MainPrem shows the button again when it is activated.
        If Not TypeOf ActiveMdiChild Is MainPrem Then btnCalcDefaults.Visible = False
    End Sub

    ''' <summary>
    ''' The overrides dialog is modal, and Using disposes it once it closes.
    ''' </summary>
    Private Sub btnCalcDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcDefaults.Click
        Try
            Using Defaults As New formOverrides
                Defaults.ShowDialog()
            End Using
        Catch ex As Exception
            ReportError("EzPayroll CalcDefaults line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets MainPrem's view by Status: current are Active, applicants Applicant, and former any
    ''' other status.
    ''' </summary>
    Private Sub ViewEmployeesMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentEmployeesMenu.Click, FormerEmployeesMenu.Click, ApplicantsMenu.Click
        ' The tag is read late-bound from whichever menu item was clicked. A tag other than the
        ' three cases still reaches the grid's Tag and refills the event lists, but it leaves the
        ' filter as it was.
        Try
            ' These items are visible only when isPremium is set, so ShowEmployees has brought up
            ' the MainPrem window that the With block changes.
            ShowEmployees()
            With MainPrem
                ' The chosen view is stored on the grid as well as applied as the filter.
                .EmployeesDataGridView.Tag = sender.Tag
                Select Case sender.Tag
                    Case "Current"
                        .EmployeesBindingSource.Filter = "Status='Active'"
                    Case "Former"
                        .EmployeesBindingSource.Filter = "Status<>'Active' And Status<>'Applicant'"
                    Case "Applicant"
                        .EmployeesBindingSource.Filter = "Status='Applicant'"
                End Select
                ' Both event lists are filled again after the filter changes.
                .FillEventListView()
                .FillPastEventListView()
            End With
        Catch ex As Exception
            ReportError("EzPayroll ViewEmployees line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub BackupDatabaseMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDatabaseMenu.Click
        Try
            ' The suggested file name holds today's date in year-month-day order, so backups sort
            ' by date.
            SaveFileDialog1.FileName = "LordeTra Backup " & Format(Now, "yyyy-MM-dd") & ".xml"
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The backup is a new dataset filled straight from the database, so edits not yet
            ' saved on any screen are not in it. Each of the five adapters is created, used and
            ' disposed in turn.
            Using Backup As New LordeTraDataSet
                Using ta As New LordeTraDataSetTableAdapters.EmployeesTableAdapter
                    ta.Fill(Backup.Employees)
                End Using
                Using ta As New LordeTraDataSetTableAdapters.WagesTableAdapter
                    ta.Fill(Backup.Wages)
                End Using
                Using ta As New LordeTraDataSetTableAdapters.EventsTableAdapter
                    ta.Fill(Backup.Events)
                End Using
                Using ta As New LordeTraDataSetTableAdapters.Forms941TableAdapter
                    ta.Fill(Backup.Forms941)
                End Using
                Using ta As New LordeTraDataSetTableAdapters.CheckPrintSettingsTableAdapter
                    ta.Fill(Backup.CheckPrintSettings)
                End Using
                ' WriteXml with only a file name writes the rows without the schema.
                Backup.WriteXml(SaveFileDialog1.FileName)
            End Using
            MessageBox.Show("The database has been saved to" & vbCrLf & SaveFileDialog1.FileName, "Database Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ReportError("EzPayroll Backup line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub RestoreDatabaseMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDatabaseMenu.Click
        Try
            ' MainPrem's default instance does the restore, whichever edition's screen is shown.
            MainPrem.RestoreDatabase()
        Catch ex As Exception
            ReportError("EzPayroll Restore line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub ExitMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Three controls open the same modal About dialog, owned by the main window.
    ''' </summary>
    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click, btnStateSubscriber.Click, btnNotaStateSubscriber.Click
        Try
            AboutPrem.ShowDialog(Me)
        Catch ex As Exception
            ReportError("EzPayroll About line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub FeedbackMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackMenu.Click
        Try
            ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both stop
            ' here.
            Dim Comments As String = InputBox("Your comments or suggestions:", "Send Feedback")
            If Comments = "" Then Exit Sub
            Dim Address As String = InputBox("Your e-mail address, if you would like an answer:", "Send Feedback")
            ' FeedbackEmail is filled in full before the transmission form is created and started.
            FeedbackEmail = New com.belvirio.www.Email.EmailInfo
            With FeedbackEmail
                .Subject = "Feedback for " & Me.ProductName & " " & Me.ProductVersion
                ' The body adds whether Plus is enabled and ProdHDSN to the user's text.
                .Body = Comments & vbNewLine & "Plus Enabled: " & isPremium & vbNewLine & "HDSN: " & ProdHDSN
                .Recipient = "feedback@softwarevendor.example"
                ' With no address given, a fixed no-reply sender is used, and ReplyTo always
                ' matches the sender.
                If Address = "" Then .Sender = "noreply@softwarevendor.example" Else .Sender = Address
                .ReplyTo = .Sender
            End With
            Dim Transmitbox As New TransmissionForm
            Transmitbox.Transmission = TransmissionType.Feedback
            ' The form is shown modeless before the transmission begins, so it is already on
            ' screen while the transmission runs.
            Transmitbox.Show(Me)
            Transmitbox.BeginTransmission()
        Catch ex As Exception
            ReportError("EzPayroll Feedback line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub FreeTrialMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeTrialMenu.Click
        Try
            ' Both the user name and the password are required, and either prompt's Cancel ends
            ' the trial start.
            Dim TrialUser As String = InputBox("Choose a user name:", "Start a Free LordeTra Plus Trial")
            If TrialUser = "" Then Exit Sub
            Dim TrialPassword As String = InputBox("Choose a password:", "Start a Free LordeTra Plus Trial")
            If TrialPassword = "" Then Exit Sub
            ' The user name is kept in UserName, while the password is handed only to the
            ' transmission form.
            UserName = TrialUser
            Dim Transmitbox As New TransmissionForm
            Transmitbox.Transmission = TransmissionType.FreePremiumStart
            Transmitbox.UserName = TrialUser
            Transmitbox.Password = TrialPassword
            Transmitbox.Show(Me)
            Transmitbox.BeginTransmission()
        Catch ex As Exception
            ReportError("EzPayroll FreeTrial line: " & Erl() & " ", ex)
        End Try
    End Sub

End Class
