''' <summary>
''' A dialog that shows and hides the text boxes and labels of another form, which is passed to the
''' constructor, and stores the three-part check settings. On load it lists each such control in
''' lstVisible, drawing hidden ones in grey italics, and files the controls in ControlCol under
''' their window handles. Each list row's Tag holds the same handle, so Hide and Show use it to find
''' the control and set its Visible flag at once. Done saves the settings and closes the dialog.
''' </summary>
Public Class formCheckPrintFields
    Private CheckForm As Form
    Dim ControlCol As New Collection
    Dim HiddenFont As New Font("Arial", 10, FontStyle.Italic)
    Dim VisibleFont As New Font("Arial", 10, FontStyle.Regular)


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub formCheckPrintFields_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

#Region "form events"

    Private Sub formCheckPrintFields_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The check box and offset start from the saved settings, which only Done writes back.
        ThreePartCheckCheckBox.Checked = My.Settings.ThreePartCheck
        NumericOffset.Value = My.Settings.ThreePartOffset

        'populate the control collection
        For Each ctrl As Control In CheckForm.Controls
            If ctrl.GetType.ToString = "System.Windows.Forms.TextBox" Or ctrl.GetType.ToString = "System.Windows.Forms.Label" Then

                Dim lvi As ListViewItem
                If ctrl.Tag <> "Worded Check Amount" Then
                    ' Rows for labels are named by their text. Other controls are named by their
                    ' Tag.
                    If ctrl.Tag.ToString.IndexOf("Label") > -1 Then
                        lvi = lstVisible.Items.Add(ctrl.Text)

                    Else
                        lvi = lstVisible.Items.Add(ctrl.Tag)
                    End If

                    If ctrl.Visible = True Then
                        lvi.Font = VisibleFont
                        lvi.ForeColor = Color.Black
                    Else
                        lvi.Font = HiddenFont
                        lvi.ForeColor = Color.LightGray
                    End If

                    ' The handle links the row to the control. The handle becomes the collection
                    ' key in the next step and is turned back into that key as text in
                    ' btnHide_Click and btnShow_Click.
                    lvi.Tag = ctrl.Handle
                End If
                ' The worded amount control is filed here but gets no row, so the user cannot hide
                ' it.
                ControlCol.Add(ctrl, ctrl.Handle)
            End If
        Next


        ' The first row starts selected so Hide and Show work right away.
        lstVisible.Items(0).Selected = True
    End Sub

    ''' <summary>
    ''' CheckForm must be set here, because the Load handler reads its controls.
    ''' </summary>
    Public Sub New(ByVal myForm As Form)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CheckForm = myForm


    End Sub

#End Region

#Region "Hide Show functions"
    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        ' Does nothing without a selected row. MultiSelect is off, so item 0 is the only one.
        If lstVisible.SelectedItems.Count = 0 Then Exit Sub
        ' The change applies to the other form at once. Closing without Done keeps it.
        ControlCol.Item(lstVisible.SelectedItems(0).Tag.ToString).visible = False
        lstVisible.SelectedItems(0).Font = HiddenFont
        lstVisible.SelectedItems(0).ForeColor = Color.LightGray
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        If lstVisible.SelectedItems.Count = 0 Then Exit Sub
        ControlCol.Item(lstVisible.SelectedItems(0).Tag.ToString).visible = True
        lstVisible.SelectedItems(0).Font = VisibleFont
        lstVisible.SelectedItems(0).ForeColor = Color.Black

    End Sub
#End Region

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        My.Settings.ThreePartCheck = ThreePartCheckCheckBox.Checked
        My.Settings.ThreePartOffset = NumericOffset.Value
        My.Settings.Save()
        Me.Close()
    End Sub


    Private Sub formCheckPrintFields_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' The rectangle is one pixel smaller than the form, so the gradient stays inside the
        ' client area.
        Dim ColorBoxRect As New Rectangle(0, 0, sender.Width - 1, sender.Height - 1)

        Dim LBrush As New Drawing2D.LinearGradientBrush(ColorBoxRect, Color.White, Color.Lavender, Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(LBrush, ColorBoxRect)
        LBrush.Dispose()

    End Sub

End Class
