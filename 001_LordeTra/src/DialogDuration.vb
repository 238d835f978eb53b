''' <summary>
''' A dialog for choosing either the whole year or one quarter. The caller sets Tag to 0 for the
''' year or 1 to 4 for a quarter, and Load checks the matching radio button. Each button change
''' copies the raising button's text into QtrSelected, so the field holds the preselected choice
''' unless the user picks another. OK or Cancel then sets DialogResult and closes the form, and
''' closing disposes it.
''' </summary>
Public Class DialogDuration
    Public QtrSelected As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub rdioCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdioYear.CheckedChanged, rdio4thQTR.CheckedChanged, rdio3rdQTR.CheckedChanged, rdio2ndQTR.CheckedChanged, rdio1stQTR.CheckedChanged
        ' CheckedChanged fires on uncheck as well as check, so this keeps whichever button raised
        ' the event last.
        QtrSelected = sender.text
    End Sub

    Private Sub DialogDuration_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub DialogDuration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A Tag outside 0 to 4 matches no case, leaving every button unchecked and QtrSelected
            ' unset.
            Select Case Me.Tag
                Case 0
                    rdioYear.Checked = True
                Case 4
                    rdio4thQTR.Checked = True
                Case 3
                    rdio3rdQTR.Checked = True
                Case 2
                    rdio2ndQTR.Checked = True
                Case 1
                    rdio1stQTR.Checked = True
            End Select
        Catch ex As Exception
            ReportError("DialogDuration Load  line: " & Erl() & " ", ex)
        End Try
    End Sub
End Class
