''' <summary>
''' Shows a connecting panel while a BackgroundWorker sends a feedback or error-report email, starts
''' a free premium trial, or fetches the subscription days left, depending on the Transmission
''' field. Callers set Transmission (and UserName, Password or CallingForm where needed), then call
''' BeginTransmission or RefreshUsage, which start Timer1's scrolling pictures and the worker.
''' DoWork reports its outcome only through the shared ServerAnswer string. RunWorkerCompleted
''' matches that exact text to pick the final screen, so both handlers must use the same literals.
''' Closing the form shows CallingForm again and disposes this form.
''' </summary>
Public Class TransmissionForm
    ''' <summary>
    ''' Chooses both the status text in BeginTransmission and the server call in DoWork, so it must
    ''' be set before BeginTransmission runs.
    ''' </summary>
    Friend Transmission As TransmissionType
    Friend UserName As String
    Friend Password As String
    ''' <summary>
    ''' Made visible again when this form closes or a refresh succeeds; when it is Nothing, that
    ''' step is skipped.
    ''' </summary>
    Friend CallingForm As System.Windows.Forms.Form
    Sub BeginTransmission()
        Try

            ' Each case shows its own message and then takes the same steps; a value that matches
            ' no case leaves the form idle with no worker started.
            Select Case Transmission

                Case TransmissionType.Feedback
                    Me.lblMsg.Text = "Sending your Feedback .."
                    PanelConnecting.Visible = True
                    Timer1.Enabled = True
                    BackgroundWorker1.RunWorkerAsync()
                Case TransmissionType.ErrorReport
                    Me.lblMsg.Text = "Sending Error Report.."
                    PanelConnecting.Visible = True
                    Timer1.Enabled = True
                    BackgroundWorker1.RunWorkerAsync()
                Case TransmissionType.FreePremiumStart
                    Me.lblMsg.Text = "Requesting your Free Trial.."
                    PanelConnecting.Visible = True
                    Timer1.Enabled = True
                    BackgroundWorker1.RunWorkerAsync()
                Case TransmissionType.Refresh
                    Me.lblMsg.Text = "Checking your Subscriptions.."
                    PanelConnecting.Visible = True
                    Timer1.Enabled = True
                    BackgroundWorker1.RunWorkerAsync()
            End Select

        Catch ex As Exception
            ' Close runs before ReportError, so FormClosed has already shown CallingForm and
            ' disposed this form by the time the error is reported.
            Me.Close()
            Call ReportError("TransmissionForm BeginTransmission line: " & Erl() & " ", ex)

        End Try

    End Sub
    ''' <summary>
    ''' Makes one request to a fixed site and returns True only for status OK; any exception returns
    ''' False, and a non-OK status that does not throw also ends with the default False.
    ''' </summary>
    Shared Function InternetConnection() As Boolean
        Try
            'Create a HttpWebRequest against a real web site.
            Dim request As Net.HttpWebRequest = Net.HttpWebRequest.Create("http://www.yahoo.com")
            ' GetResponse blocks until the server answers or times out, which is why DoWork calls
            ' this on the worker thread and not the UI thread.
            Dim response As Net.HttpWebResponse = request.GetResponse
            'After we have the response we can stop and dispose the request:
            request.Abort()

            'Then we check the response.
            If response.StatusCode = Net.HttpStatusCode.OK Then
                'If we got here, we can reach it.
                Return True
            End If

        Catch ex As Exception

            Return False
        End Try

    End Function
    ''' <summary>
    ''' Reuses whatever UserName is already set on the form.
    ''' </summary>
    Sub RefreshUsage()
        Me.Transmission = TransmissionType.Refresh
        BeginTransmission()
    End Sub
    Private Sub TransmissionForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not IsNothing(CallingForm) Then CallingForm.Visible = True
        Me.Dispose()
    End Sub
    Private Sub TransmissionForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' One pixel smaller than the form in each direction; a 400 by 200 form gives a 399 by 199
        ' rectangle.
        Dim rect As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        Dim lineargradientbrushPaint As New Drawing2D.LinearGradientBrush(rect, Color.DodgerBlue, Color.GhostWhite, Drawing2D.LinearGradientMode.BackwardDiagonal)
        e.Graphics.FillRectangle(lineargradientbrushPaint, rect)
        ' A new brush is made on every Paint, so it is disposed here each time.
        lineargradientbrushPaint.Dispose()

    End Sub
    ''' <summary>
    ''' Reruns the worker with the same Transmission and credentials. This button is left visible
    ''' only by the failure outcomes in RunWorkerCompleted.
    ''' </summary>
    Private Sub btnTryAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTryAgain.Click
        Try
            Me.picConnect.Visible = True
            Me.picConnect2.Visible = True
            GroupButtons.Visible = False
            Me.lblMsg.Text = "Connecting..."
            Me.Timer1.Enabled = True
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            Call ReportError("Transmission btnTryAgain_Click line: " & Erl() & " ", ex)
            Me.Close()
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' The text "Ok" is set only by RunWorkerCompleted after a final outcome; otherwise the
            ' button acts as Cancel and closes for the four listed transmission types.
            If btnCancel.Text = "Ok" Then
                Me.Close()
            Else
                Select Case Transmission
                    Case TransmissionType.FreePremiumStart, TransmissionType.Refresh, TransmissionType.ErrorReport, TransmissionType.Feedback

                        Me.Close()

                End Select

            End If

        Catch ex As Exception
            Me.Close()
            Call ReportError("Transmission btnCancel_Click line: " & Erl() & " ", ex)


        End Try

    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread and hands its results back through the shared ServerAnswer,
    ''' DaysLeft and StateMsg fields rather than e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim SendMail As New com.belvirio.www.Email.EmailService
        Try
            ' Cleared first so the general Catch can tell whether a server message was already
            ' received.
            ServerAnswer = ""
            If Not InternetConnection() Then
                ServerAnswer = "No Internet Connection"
                Exit Sub
            End If

          
            Select Case Transmission
                Case TransmissionType.ErrorReport
                    ' The service's returned text becomes ServerAnswer, for example "Your Email
                    ' has been sent", which RunWorkerCompleted then matches.
                    ServerAnswer = (SendMail.SendEmail(ErrorEmail, True))
                Case TransmissionType.Feedback
                    ServerAnswer = (SendMail.SendEmail(FeedbackEmail, True))
                Case TransmissionType.FreePremiumStart
                    Dim Subscriptions As New com.belvirio.Subscriptions.Subscriptions
                    Dim NewUser As New com.belvirio.Subscriptions.PremiumUsers
                    NewUser.UserName = UserName
                    NewUser.Password = Password
                    NewUser.HDSN = ProdHDSN
                    ' The trial service writes its outcome into NewUser.Msg, which is read next.
                    Subscriptions.StartFreePremTrial(NewUser)
                    ServerAnswer = NewUser.Msg
                    ' The admin is notified only on this exact message. The send result is
                    ' discarded, so ServerAnswer keeps the trial message.
                    If ServerAnswer = "Premium Trial Successfully Started" Then
                        FeedbackEmail = New com.belvirio.www.Email.EmailInfo
                        With FeedbackEmail
                            .Subject = "New LordeTra Plus Free Trial"
                            .Sender = "noreply@sender.example"
                            .ReplyTo = "admin@owner.example"
                            .Recipient = "admin@owner.example"
                            .Body = "A user has started LordeTra Plus Free Trial:" & vbNewLine & vbNewLine & "Business name: " & BusinessName & vbNewLine & _
                                      "   User name: " & UserName & vbNewLine & "Belvirio Software"
                        End With
                        'Send To Admin
                        SendMail.SendEmail(FeedbackEmail, True)
                    End If
                Case TransmissionType.Refresh
                    Dim Subscriptions As New com.belvirio.Subscriptions.Subscriptions
                    Dim User As New com.belvirio.Subscriptions.PremiumUsers
                    User.HDSN = ProdHDSN

                    User.UserName = UserName
                    ' The service fills Msg, DaysLeft and StateMessage on User; they are copied to
                    ' shared fields that are read after the worker completes.
                    Subscriptions.GetDaysLeft(User)
                    ServerAnswer = User.Msg
                    DaysLeft = User.DaysLeft
                    StateMsg = User.StateMessage

            End Select

        Catch ex As System.Net.WebException When TypeOf ex.Response Is System.Net.HttpWebResponse
            ServerAnswer = ex.Message
            Call ReportError("Background DoWork WebException: Server Anwer: " & ServerAnswer, ex)

        Catch ex As Exception
            ' Keeps a message the server already sent. For example, if the admin email fails after
            ' "Premium Trial Successfully Started", the screen still reports success.
            If ServerAnswer = "" Then ServerAnswer = ex.Message
            Call ReportError("Background DoWork: Server Anwer: " & ServerAnswer, ex)

        End Try

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            ' Stops the scrolling animation before the outcome is shown.
            Timer1.Enabled = False
            Select Case ServerAnswer
                Case "Your Email has been sent"
                    btnTryAgain.Visible = False
                    btnCancel.Text = "Ok"
                    ' Moves Cancel to the midpoint of the two buttons' left edges so the single Ok
                    ' button sits centred; left edges of 20 and 120 give 70.
                    btnCancel.Left = (btnTryAgain.Left + btnCancel.Left) / 2
                    Me.picConnect.Visible = False
                    Me.picConnect2.Visible = False
                    GroupButtons.Visible = True
                    Me.lblMsg.Text = ServerAnswer
                Case "Error report has been sent"
                    btnTryAgain.Visible = False
                    btnCancel.Text = "Ok"
                    btnCancel.Left = (btnTryAgain.Left + btnCancel.Left) / 2
                    Me.picConnect.Visible = False
                    Me.picConnect2.Visible = False
                    GroupButtons.Visible = True
                    Me.lblMsg.Text = ServerAnswer
                    ' The error dialog is closed only after the report is confirmed sent.
                    DialogError.Close()
                Case "A Server Error Occured"
                    btnTryAgain.Visible = False
                    btnCancel.Text = "Ok"
                    btnCancel.Left = (btnTryAgain.Left + btnCancel.Left) / 2
                    Me.picConnect.Visible = False
                    Me.picConnect2.Visible = False
                    GroupButtons.Visible = True
                    Me.lblMsg.Text = ServerAnswer
                ' Try Again stays visible and Cancel keeps its text, so the user can retry or give
                ' up.
                Case "No Internet Connection"
                    Me.lblMsg.Text = "No Internet Connection"
                    Me.picConnect2.Visible = False
                    Me.picConnect.Visible = False
                    GroupButtons.Visible = True

                Case "Premium Trial Successfully Started"
                    btnTryAgain.Visible = False
                    btnCancel.Text = "Ok"
                    btnCancel.Left = (btnTryAgain.Left + btnCancel.Left) / 2
                    Me.picConnect.Visible = False
                    Me.picConnect2.Visible = False
                    GroupButtons.Visible = True
                    Me.lblMsg.Text = "Restart LordeTra for the Premium version"
                ' These server refusals show the server's text and leave Try Again available.
                Case "Invalid Login Information", "Duplicate User ID", "Refresh Failed", "Premium Trial Previously Started"
                    Me.lblMsg.Text = ServerAnswer
                    Me.picConnect2.Visible = False
                    Me.picConnect.Visible = False
                    GroupButtons.Visible = True
                ' A successful refresh closes the form without a message; FormClosed also makes
                ' CallingForm visible.
                Case "Refresh Successful"
                    If Not IsNothing(CallingForm) Then CallingForm.Visible = True
                    Me.Close()
                Case Else
                    ' Any other text, such as an exception message from DoWork or an empty string,
                    ' raises error 99. The Catch below then shows the raw text, reports it and
                    ' leaves the buttons visible.
                    Err.Raise(99, Name, ServerAnswer)

            End Select
        Catch ex As Exception
            Me.lblMsg.Text = ServerAnswer
            Call ReportError("Transmission WorkerCompleted line: " & Erl() & " ", ex)
            Me.picConnect2.Visible = False
            Me.picConnect.Visible = False
            GroupButtons.Visible = True
        End Try

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Both pictures move right 5 pixels on each tick.
            Me.picConnect2.Left = Me.picConnect2.Left + 5
            Me.picConnect.Left = Me.picConnect.Left + 5

            ' When picConnect2 reaches the left edge (0 to 5), picConnect jumps back to -405 to
            ' follow it. The 6-pixel window is at least one 5-pixel step wide, so each crossing
            ' lands in it; a picture at -3 moves to 2 and triggers the jump.
            If Me.picConnect2.Left >= 0 And Me.picConnect2.Left <= 5 Then
                Me.picConnect.Left = -405
            End If

            ' The same hand-off in the other direction keeps the two pictures alternating across
            ' the panel.
            If Me.picConnect.Left >= 0 And Me.picConnect.Left <= 5 Then
                Me.picConnect2.Left = -405
            End If

            ' Processes pending window messages so the moved pictures repaint during the tick.
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            Me.Close()
            Call ReportError("Transmission Timer1_Click line: " & Erl() & " ", ex)
        End Try

    End Sub
    Private Sub lblUserAgreement_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub lblUserAgreement_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub txtSymbol_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Turns each typed character into upper case before the text box receives it.
        e.KeyChar = UCase(e.KeyChar)

    End Sub

    Private Sub PanelInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows the connecting panel exactly when the sender is hidden; sender is read late-bound
        ' through its visible property.
        Me.PanelConnecting.Visible = Not sender.visible

    End Sub

    Private Sub btnCancelDownload_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose(True)
        Me.Close()
    End Sub

End Class
