''' <summary>
''' Collects a user's comment and optional reply address after an exception, builds a bug-report
''' e-mail from them and from the program's state, and hands it to a TransmissionForm to send.
''' Callers set anError and ModuleName before showing the dialog, since OK reads anError.Message; if
''' it is Nothing, the Catch shows a message box instead. The form disposes itself on close.
''' </summary>
Public Class DialogError
    Public anError As Exception
    Public ModuleName As String
    Private Sub DialogError_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DialogError_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new EmailInfo is created on each load, so OK fills a fresh message rather than one
        ' left over from an earlier report.
        ErrorEmail = New com.belvirio.www.Email.EmailInfo
        TxtEmail.Focus()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
   
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Dim RegState As String
            Me.Hide()
            With ErrorEmail
                .Body = Me.txtUserComments.Text & vbNewLine & "Module: " & ModuleName & vbNewLine & anError.Message
                .Body += vbNewLine & "Plus Enabled: " & (isPremium)
                .Body += vbNewLine & "HDSN: " & ProdHDSN
                .Body += vbNewLine & "OS: " & Environment.OSVersion().ToString & vbNewLine

                ' StateMsg is either "None" or a two-character code followed by the rest, e.g.
                ' "ABxyz" gives "AB state subscription: xyz".
                If StateMsg = "None" Then
                    RegState = "No state subscription"
                Else
                    RegState = Mid(StateMsg, 1, 2) & " state subscription: " & Mid(StateMsg, 3)
                End If
                .Body += vbNewLine & RegState

                .Recipient = "bugreports@softwarevendor.example"
                .Subject = "Error report for " & Me.ProductName & " " & Me.ProductVersion
                ' A blank address falls back to the fixed no-reply sender, and ReplyTo always
                ' matches whichever sender was chosen.
                If TxtEmail.Text = "" Then
                    .Sender = "noreply@softwarevendor.example"
                Else
                    .Sender = TxtEmail.Text
                End If
                .ReplyTo = .Sender
            End With

            Dim Transmitbox As New TransmissionForm
            Transmitbox.Transmission = TransmissionType.ErrorReport
            Transmitbox.Show()
            Transmitbox.BeginTransmission()

            Me.Close()

        Catch ex As Exception
            MsgBox("DialogError OkButtonClick " & ex.Message)
        End Try

    End Sub

End Class
