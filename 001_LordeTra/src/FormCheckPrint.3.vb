Option Explicit On
Partial Public Class FormCheckPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This form is a check layout editor. Moving any of the listed labels shows its position in
    ''' the HorizLoc and VertLoc boxes. The Save menu writes each top-level TextBox's and Label's
    ''' visibility and coordinates to the CheckPrintSettings table, one row per control name, and
    ''' then saves fonts. LoadSettings reads those rows back by the same name key. Other menu items
    ''' open a font dialog, a field show/hide dialog, a browser-based HTML preview and a label
    ''' rename that is kept in My.Settings, and the form paints its own gradient background.
    ''' </summary>
    Private Sub FieldLabel_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPayee.Move, lblWordAmount.Move, lblCheckDate.Move, lblCheckAmt.Move, lblGrossAmt.Move, lblGross.Move, lblFed.Move, lblFedTax.Move, lblSS.Move, lblSSTax.Move, lblMedi.Move, lblMediTax.Move, lblTips.Move, lblTipAmt.Move, lblYTDTips.Move, lblYTDTipAmt.Move, lblYTDMedi.Move, lblYTDMediTax.Move, lblYTDSS.Move, lblYTDSSTax.Move, lblYTDFed.Move, lblYTDFedTax.Move, lblYTDGross.Move, lblYTDGrossAmt.Move, lblPreTax1.Move, lblPreTax1Amt.Move, lblPreTax2.Move, lblPreTax2Amt.Move, lblPreTax3.Move, lblPreTax3Amt.Move, lblPreTax4.Move, lblPreTax4Amt.Move, lblDed4.Move, lblDed4Amt.Move, lblDed3.Move, lblDed3Amt.Move, lblDed2.Move, lblDed2Amt.Move, lblDed1.Move, lblDed1Amt.Move, lblYTDDed4.Move, lblYTDDed4Amt.Move, lblYTDDed3.Move, lblYTDDed3Amt.Move, lblYTDDed2.Move, lblYTDDed2Amt.Move, lblYTDDed1.Move, lblYTDDed1Amt.Move, lblYTDPreTax4.Move, lblYTDPreTax4Amt.Move, lblYTDPreTax3.Move, lblYTDPreTax3Amt.Move, lblYTDPreTax2.Move, lblYTDPreTax2Amt.Move, lblYTDPreTax1.Move, lblYTDPreTax1Amt.Move, lblAEIC.Move, lblAEICAmt.Move, lblYTDAEIC.Move, lblYTDAEICAmt.Move, lblState.Move, lblStateTax.Move, lblCompanyName.Move, lblCompanyAddr1.Move, lblCompanyAddr2.Move

        Try
            ' sender is typed Object, so backcolor, left, width and top are resolved late-bound at
            ' run time.
            Dim LabelBackColor As System.Drawing.Color = sender.backcolor

            Select Case LabelBackColor

                ' A transparent label reports its right edge and any other label its left edge:
                ' Left 120 and Width 80 show 200 when transparent, 120 otherwise.
                Case Is = Color.Transparent
                    HorizLoc.Text = sender.left + sender.width
                Case Else
                    HorizLoc.Text = sender.left

            End Select
            VertLoc.Text = sender.top

        Catch ex As Exception
            ReportError("FormCheckPrint lblGrossAmt Move  line: " & Erl() & " ", ex)
        End Try
    End Sub
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click

        GetFont()

    End Sub

    Private Sub PreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewToolStripMenuItem.Click
        ' The message box is modal, so the HTML preview is only built after the user clicks OK.
        MessageBox.Show("A Print preview of this paycheck will now open in your default web browser." & vbNewLine & "Select your browser's File/Print menu to send the printout to the printer.", "Check Preview and Print", MessageBoxButtons.OK)
        CreateHTMLFile()
    End Sub

    Private Sub ShowHideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHideToolStripMenuItem.Click
        ' The dialog receives this form and runs modally, so this handler waits until it closes.
        Dim fieldsForm As New formCheckPrintFields(Me)
        fieldsForm.ShowDialog()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CheckPrintSettingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Validate commits the focused control's pending edit, and EndEdit then pushes the
            ' current row into the DataTable; without both steps, Update would not write the
            ' latest values.
            Me.Validate()
            Me.CheckPrintSettingsBindingSource.EndEdit()
            Me.CheckPrintSettingsTableAdapter.Update(Me.LordeTraDataSet.CheckPrintSettings)
        Catch ex As Exception
            ReportError("FormCheckPrint CheckPrintSettingsBindingNavigatorSaveItem Click  line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub LoadSettings()
        Try
            ' Me.Controls holds only the form's direct children, so controls nested in containers
            ' are neither loaded nor saved.
            For Each NextControl As Control In Me.Controls

                ' The exact type-name comparison skips subclasses of TextBox or Label.
                If NextControl.GetType().ToString = "System.Windows.Forms.TextBox" Or NextControl.GetType().ToString = "System.Windows.Forms.Label" Then
                    With (Me.CheckPrintSettingsBindingSource)
                        .Filter = "ObjectName='" & NextControl.Name & "'"
                        ' When no row matches, the control keeps its designer position and
                        ' visibility; when rows match, Current is the first match.
                        If .Count > 0 Then
                            NextControl.Visible = .Current("ObjectVisible")
                            NextControl.Left = .Current("ObjectX")
                            NextControl.Top = .Current("ObjectY")
                        End If
                    End With
                End If
            Next
        Catch ex As Exception
            ReportError("FormCheckPrint LoadSettings  line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub SaveSettings()
        Try
            For Each NextControl As Control In Me.Controls

                ' The table is refilled once for every control, before that control's filter is
                ' applied. Each row is written by Update further down in the same pass, so no
                ' pending change is discarded by the refill.
                CheckPrintSettingsTableAdapter.Fill(Me.LordeTraDataSet.CheckPrintSettings)

                If NextControl.GetType().ToString = "System.Windows.Forms.TextBox" Or NextControl.GetType().ToString = "System.Windows.Forms.Label" Then
                    With (Me.CheckPrintSettingsBindingSource)
                        .Filter = "ObjectName='" & NextControl.Name & "'"
                        ' A new row gets its ObjectName right away so that later filters on the
                        ' name find it.
                        If .Count = 0 Then
                            .AddNew()
                            .Current("ObjectName") = NextControl.Name
                        End If
                        .Current("ObjectVisible") = NextControl.Visible
                        .Current("ObjectX") = NextControl.Left
                        .Current("ObjectY") = NextControl.Top
                        .EndEdit()
                        ' Updating inside the loop commits each control's row immediately rather
                        ' than in one batch at the end.
                        CheckPrintSettingsTableAdapter.Update(Me.LordeTraDataSet.CheckPrintSettings)
                    End With
                End If

            Next
            ' Fonts are saved only after every control position has been written.
            SaveFontSettings()
        Catch ex As Exception
            ReportError("FormCheckPrint SaveSettings  line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' SaveSettings catches its own exceptions, so the cursor reset below still runs after a
        ' failure.
        SaveSettings()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub MenuStrip1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MenuStrip1.Paint


    End Sub

    Private Sub FontDialog1_Apply(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialog1.Apply


        ' Apply saves the chosen font to user settings immediately, without waiting for the dialog
        ' to close.
        My.Settings.Font = FontDialog1.Font
        My.Settings.Save()

    End Sub

    Private Sub ToolTip1_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolTip1.Disposed


    End Sub

    Private Sub ToolTip1_Draw(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawToolTipEventArgs) Handles ToolTip1.Draw


        ' This owner-draw handler paints the standard tooltip background and text.
        e.DrawBackground()
        e.DrawText()


    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup


    End Sub


    Private Sub mnuRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRename.Click
        Dim SourceLabel As Label
        Dim newName As String
        ' SourceControl is the control that opened the context menu; CType throws if that control
        ' is not a Label.
        SourceLabel = CType(MenuRename.SourceControl, Label)
        newName = InputBox(MenuRename.SourceControl.Text, "Rename", "")
        ' Cancel and an empty entry both yield "", so neither changes the label or the settings.
        If newName <> "" Then
            MenuRename.SourceControl.Text = newName
            ' The settings key is the label's Tag with spaces removed, e.g. Tag "Pre Tax 1"
            ' becomes "PreTax1"; that name must already exist as a setting or the assignment
            ' throws.
            My.Settings.Item(Replace(SourceLabel.Tag, " ", "")) = newName
            My.Settings.Save()
        End If
    End Sub

    Private Sub mnuRename_OwnerChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRename.OwnerChanged

    End Sub

    Private Sub lblWordAmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWordAmount.Click

    End Sub

    Private Sub lblGrossAmt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGrossAmt.Click

    End Sub

    Private Sub FormCheckPrint_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rec As New Rectangle(0, 0, sender.Width - 1, sender.Height - 1)
        ' The gradient runs vertically from GhostWhite at the top to Gainsboro at the bottom
        ' across the form's full width and height.
        Dim brush As New Drawing2D.LinearGradientBrush(rec, Color.GhostWhite, Color.Gainsboro, Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(brush, rec)
        ' The brush holds a GDI+ resource, so it is disposed on every paint rather than left for
        ' the garbage collector.
        brush.Dispose()
    End Sub

End Class
