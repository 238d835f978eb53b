''' <summary>
''' Adds or changes one event of an employee and saves it itself; the caller fills its lists
''' again when this returns OK.
''' </summary>
Public Class FormEvents
    Private EventID As Long
    Private IsNew As Boolean
    Private EmpID As Long
    Private EventRow As LordeTraDataSet.EventsRow

    Public Sub New(ByVal EventID As Long, ByVal IsNew As Boolean, ByVal EmpID As Long)
        ' This call is required by the designer.
        InitializeComponent()
        Me.EventID = EventID
        Me.IsNew = IsNew
        Me.EmpID = EmpID
    End Sub

    ''' <summary>
    ''' An event that is no longer in the database closes the dialog with Cancel.
    ''' </summary>
    Private Sub FormEvents_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblEmpName.Text = Me.EmployeesTableAdapter.GetEmpName(CInt(EmpID))
            Me.EventsTableAdapter.Fill(Me.LordeTraDataSet.Events)
            If IsNew Then
                Me.Text = "New Event"
                EventDateTimePicker.Value = Today
            Else
                Me.Text = "Modify Event"
                EventRow = Me.LordeTraDataSet.Events.FindByRecID(CInt(EventID))
                If EventRow Is Nothing Then
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Exit Sub
                End If
                If Not EventRow.IsNull("EventDate") Then EventDateTimePicker.Value = EventRow.EventDate
                If Not EventRow.IsNull("EventDesc") Then EventDescTextBox.Text = EventRow.EventDesc
                If Not EventRow.IsNull("AutoDelete") Then AutoDeleteCheckBox.Checked = EventRow.AutoDelete
            End If
        Catch ex As Exception
            ReportError("FormEvents Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The date is kept without its time, since the event lists split events at today's date.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            If Trim(EventDescTextBox.Text) = "" Then
                ToolTip1.ToolTipTitle = "Please Check your Entry"
                ToolTip1.Show("Please describe the event", EventDescTextBox)
                Exit Sub
            End If
            If IsNew Then EventRow = Me.LordeTraDataSet.Events.NewEventsRow
            EventRow.EmpID = CInt(EmpID)
            EventRow.EventDate = EventDateTimePicker.Value.Date
            EventRow.EventDesc = Trim(EventDescTextBox.Text)
            EventRow.AutoDelete = AutoDeleteCheckBox.Checked
            If IsNew Then Me.LordeTraDataSet.Events.AddEventsRow(EventRow)
            Me.EventsTableAdapter.Update(Me.LordeTraDataSet.Events)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ReportError("FormEvents OK line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub EventDescTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EventDescTextBox.MouseMove
        ToolTip1.Hide(EventDescTextBox)
    End Sub
End Class
