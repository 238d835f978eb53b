Public NotInheritable Class AboutPrem

    Private Sub AboutPrem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub About_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Initialize all of the text displayed on the About Box.
            Version.Text = "Version " & Me.ProductVersion
            Copyright.Text = GetCopyright()
            LblStateMsg.Text = StateMsg

            SetDaysLabel()

            ' The text set just above is overwritten here; "None" means no subscription, otherwise
            ' the first two characters are split from the rest, so "TX12" reads "TX state
            ' subscription 12".
            If StateMsg = "None" Then
                LblStateMsg.Text = "No state subscription"
            Else
                LblStateMsg.Text = Mid(StateMsg, 1, 2) & " state subscription " & Mid(StateMsg, 3)
            End If

        Catch ex As Exception
            Call ReportError("About Load " & " line: " & Erl() & " ", ex)
        End Try

    End Sub

    Private Sub About_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Try

            Dim transform As New TransmissionForm
            ' The form is hidden, not closed, because it stays referenced as CallingForm and
            ' closing would dispose it.
            Me.Visible = False
            transform.Transmission = TransmissionType.Refresh
            transform.CallingForm = Me
            transform.UserName = UserName
            transform.Show(ActiveForm)
            transform.RefreshUsage()

        Catch ex As Exception
            Call ReportError("AboutPrem btnRefresh " & " line: " & Erl() & " ", ex)
        End Try

    End Sub

    Private Sub btnAddDays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDays.Click
        Try

            Dim v As System.Version = My.Application.Info.Version
            StartDocument("http://www.belvirio.example/belvirio/jigarosoftware/LordeTraPrem/RenewPremiumSubscription.aspx?UserName=" & UserName & "&version=" & v.Major & "." & v.Minor & "." & v.Build & "." & v.Revision & "&custom=" & Encypher(ProdHDSN))
            v = Nothing
        Catch ex As Exception
            Call ReportError("AboutPrem btnAddDays " & " line: " & Erl() & " ", ex)
        End Try

    End Sub

    Private Sub About_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            SetDaysLabel()
            If StateMsg = "None" Then
                ' The IIf argument is True only while days remain; only the "None" branch changes
                ' the EzPayroll subscriber buttons.
                ShowUsageStatus(IIf(DaysLeft > 0, True, False), False)
                LblStateMsg.Text = "No state subscription"

                EzPayroll.btnStateSubscriber.Visible = False
                EzPayroll.btnNotaStateSubscriber.Visible = True
            Else
                ShowUsageStatus(IIf(DaysLeft > 0, True, False), False)
                ' Unlike the load handler, this branch labels the state with StateName rather than
                ' the first two characters of StateMsg.
                LblStateMsg.Text = StateName & " state subscription " & Mid(StateMsg, 3)

            End If

        End If
    End Sub


    Private Sub SetDaysLabel()
        Try

            lblDays.Text = CStr(DaysLeft)

            ' The bar scales to 100 at 60 days, so 30 days gives a width of 50.
            If DaysLeft >= 60 Then lblDays.Width = 100 Else lblDays.Width = (DaysLeft / 60) * 100

            ' A floor of 19 keeps the bar from collapsing at low or zero counts.
            If lblDays.Width < 19 Then lblDays.Width = 19

            ' More than 10 days shows chartreuse, 1 to 10 gold, and exactly 0 is then overridden
            ' to hot pink.
            If DaysLeft > 10 Then lblDays.BackColor = Color.Chartreuse Else lblDays.BackColor = Color.Gold

            If DaysLeft = 0 Then lblDays.BackColor = Color.HotPink

        Catch ex As Exception

            Call ReportError("AboutPrem " & "SetDaysLabel " & " line: " & Erl() & " ", ex)

        End Try

    End Sub

End Class
