' Lets the user drag the check's field labels to new positions and writes the form's visible
' labels, text boxes and check boxes into an HTML preview page that uses the font stored in
' My.Settings. A drag needs three steps in order: MouseDown records the grab point and sets the
' shared Dragging flag, MouseMove moves the control while that flag is set, and MouseUp clears it.
' CreateHTMLFile reads the control positions that dragging leaves behind, so moving a label
' changes where its text lands in the preview. LoadFontSettings applies the saved font to the
' labels, text boxes and font dialog, and GetFont lets the user pick a new font through that
' dialog.
Imports System.IO

Partial Public Class FormCheckPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves every field label, so all of them share one Dragging flag and one
    ''' cursorOffset. e.Location is relative to the grabbed label, which is the offset the move
    ''' handler subtracts.
    ''' </summary>
    Private Sub FieldLabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblYTDAEIC.MouseDown, lblYTDAEICAmt.MouseDown, lblAEICAmt.MouseDown, lblAEIC.MouseDown, lblYTDPreTax4Amt.MouseDown, lblYTDPreTax4.MouseDown, lblYTDPreTax3Amt.MouseDown, lblYTDPreTax3.MouseDown, lblYTDPreTax2Amt.MouseDown, lblYTDPreTax2.MouseDown, lblYTDPreTax1Amt.MouseDown, lblYTDPreTax1.MouseDown, lblYTDDed4Amt.MouseDown, lblYTDDed4.MouseDown, lblYTDDed3Amt.MouseDown, lblYTDDed3.MouseDown, lblYTDDed2Amt.MouseDown, lblYTDDed2.MouseDown, lblYTDDed1Amt.MouseDown, lblYTDDed1.MouseDown, lblDed4Amt.MouseDown, lblDed4.MouseDown, lblDed3Amt.MouseDown, lblDed3.MouseDown, lblDed2Amt.MouseDown, lblDed2.MouseDown, lblDed1Amt.MouseDown, lblDed1.MouseDown, lblPreTax4Amt.MouseDown, lblPreTax4.MouseDown, lblPreTax3Amt.MouseDown, lblPreTax3.MouseDown, lblPreTax2Amt.MouseDown, lblPreTax2.MouseDown, lblPreTax1Amt.MouseDown, lblPreTax1.MouseDown, lblYTDGrossAmt.MouseDown, lblYTDGross.MouseDown, lblYTDFedTax.MouseDown, lblYTDFed.MouseDown, lblYTDSSTax.MouseDown, lblYTDSS.MouseDown, lblYTDMediTax.MouseDown, lblYTDMedi.MouseDown, lblYTDTipAmt.MouseDown, lblYTDTips.MouseDown, lblTipAmt.MouseDown, lblTips.MouseDown, lblMediTax.MouseDown, lblMedi.MouseDown, lblSSTax.MouseDown, lblSS.MouseDown, lblFedTax.MouseDown, lblFed.MouseDown, lblGross.MouseDown, lblGrossAmt.MouseDown, lblCheckDate.MouseDown, lblPayee.MouseDown, lblCheckAmt.MouseDown, lblState.MouseDown, lblStateTax.MouseDown, lblYTDState.MouseDown, lblYTDStateTax.MouseDown, lblWordAmount.MouseDown, lblCompanyName.MouseDown, lblCompanyAddr1.MouseDown, lblCompanyAddr2.MouseDown
        Try
            SelectedControl = DirectCast(sender, Control)
            'set boolean Dragging to true – we are dragging the label!
            Dragging = True
            'capture the relative position in to the “offset”
            cursorOffset = e.Location
            'set the cursor to SizeAll (you may set it to any other cursor type
            Me.Cursor = Cursors.SizeAll
        Catch ex As Exception
            ReportError("FormCheckPrint Label1 MouseDown " & " line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub FieldLabel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblYTDAEIC.MouseMove, lblYTDAEICAmt.MouseMove, lblAEICAmt.MouseMove, lblAEIC.MouseMove, lblYTDPreTax4Amt.MouseMove, lblYTDPreTax4.MouseMove, lblYTDPreTax3Amt.MouseMove, lblYTDPreTax3.MouseMove, lblYTDPreTax2Amt.MouseMove, lblYTDPreTax2.MouseMove, lblYTDPreTax1Amt.MouseMove, lblYTDPreTax1.MouseMove, lblYTDDed4Amt.MouseMove, lblYTDDed4.MouseMove, lblYTDDed3Amt.MouseMove, lblYTDDed3.MouseMove, lblYTDDed2Amt.MouseMove, lblYTDDed2.MouseMove, lblYTDDed1Amt.MouseMove, lblYTDDed1.MouseMove, lblDed4Amt.MouseMove, lblDed4.MouseMove, lblDed3Amt.MouseMove, lblDed3.MouseMove, lblDed2Amt.MouseMove, lblDed2.MouseMove, lblDed1Amt.MouseMove, lblDed1.MouseMove, lblPreTax4Amt.MouseMove, lblPreTax4.MouseMove, lblPreTax3Amt.MouseMove, lblPreTax3.MouseMove, lblPreTax2Amt.MouseMove, lblPreTax2.MouseMove, lblPreTax1Amt.MouseMove, lblPreTax1.MouseMove, lblYTDGrossAmt.MouseMove, lblYTDGross.MouseMove, lblYTDFedTax.MouseMove, lblYTDFed.MouseMove, lblYTDSSTax.MouseMove, lblYTDSS.MouseMove, lblYTDMediTax.MouseMove, lblYTDMedi.MouseMove, lblYTDTipAmt.MouseMove, lblYTDTips.MouseMove, lblTipAmt.MouseMove, lblTips.MouseMove, lblMediTax.MouseMove, lblMedi.MouseMove, lblSSTax.MouseMove, lblSS.MouseMove, lblFedTax.MouseMove, lblFed.MouseMove, lblGross.MouseMove, lblGrossAmt.MouseMove, lblCheckDate.MouseMove, lblPayee.MouseMove, lblCheckAmt.MouseMove, lblState.MouseMove, lblStateTax.MouseMove, lblYTDState.MouseMove, lblYTDStateTax.MouseMove, lblWordAmount.MouseMove, lblCompanyName.MouseMove, lblCompanyAddr1.MouseMove, lblCompanyAddr2.MouseMove
        Try
            ' MouseMove also fires when the pointer only hovers, so the flag limits moves to the
            ' span between MouseDown and MouseUp.
            If Dragging Then
                Dim p As New Point
                ' Cursor.Position is in screen coordinates, and converting it to form client
                ' coordinates puts it in the same space as a control's Location on the form.
                ' Subtracting the grab offset keeps the same point of the label under the pointer.
                ' For example, a label grabbed at (10, 5) with the pointer at client (200, 100)
                ' moves to (190, 95).
                p = Me.PointToClient(Cursor.Position)
                'changing the location of the dragged label to the new point.
                sender.Location = New Point(p.X - cursorOffset.X, p.Y - cursorOffset.Y)
            End If
        Catch ex As Exception
            ReportError("FormCheckPrint Label1 MouseMove " & " line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub FieldLabel_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblYTDAEIC.MouseUp, lblYTDAEICAmt.MouseUp, lblAEICAmt.MouseUp, lblAEIC.MouseUp, lblYTDPreTax4Amt.MouseUp, lblYTDPreTax4.MouseUp, lblYTDPreTax3Amt.MouseUp, lblYTDPreTax3.MouseUp, lblYTDPreTax2Amt.MouseUp, lblYTDPreTax2.MouseUp, lblYTDPreTax1Amt.MouseUp, lblYTDPreTax1.MouseUp, lblYTDDed4Amt.MouseUp, lblYTDDed4.MouseUp, lblYTDDed3Amt.MouseUp, lblYTDDed3.MouseUp, lblYTDDed2Amt.MouseUp, lblYTDDed2.MouseUp, lblYTDDed1Amt.MouseUp, lblYTDDed1.MouseUp, lblDed4Amt.MouseUp, lblDed4.MouseUp, lblDed3Amt.MouseUp, lblDed3.MouseUp, lblDed2Amt.MouseUp, lblDed2.MouseUp, lblDed1Amt.MouseUp, lblDed1.MouseUp, lblPreTax4Amt.MouseUp, lblPreTax4.MouseUp, lblPreTax3Amt.MouseUp, lblPreTax3.MouseUp, lblPreTax2Amt.MouseUp, lblPreTax2.MouseUp, lblPreTax1Amt.MouseUp, lblPreTax1.MouseUp, lblYTDGrossAmt.MouseUp, lblYTDGross.MouseUp, lblYTDFedTax.MouseUp, lblYTDFed.MouseUp, lblYTDSSTax.MouseUp, lblYTDSS.MouseUp, lblYTDMediTax.MouseUp, lblYTDMedi.MouseUp, lblYTDTipAmt.MouseUp, lblYTDTips.MouseUp, lblTipAmt.MouseUp, lblTips.MouseUp, lblMediTax.MouseUp, lblMedi.MouseUp, lblSSTax.MouseUp, lblSS.MouseUp, lblFedTax.MouseUp, lblFed.MouseUp, lblGross.MouseUp, lblGrossAmt.MouseUp, lblCheckDate.MouseUp, lblPayee.MouseUp, lblCheckAmt.MouseUp, lblState.MouseUp, lblStateTax.MouseUp, lblYTDState.MouseUp, lblYTDStateTax.MouseUp, lblWordAmount.MouseUp, lblCompanyName.MouseUp, lblCompanyAddr1.MouseUp, lblCompanyAddr2.MouseUp
        'set dragging false & reset the Cursor
        Dragging = False
        ' After this, hovering no longer moves the label, because Dragging is false.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' These labels also raise FieldLabel_MouseDown, which sets the same Dragging and cursorOffset
    ''' values, so the order the two handlers run in does not matter.
    ''' </summary>
    Private Sub TextBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblYTDTips.MouseDown, lblYTDMedi.MouseDown, lblYTDSS.MouseDown, lblYTDFed.MouseDown, lblYTDGross.MouseDown, lblPreTax1.MouseDown, lblTips.MouseDown, lblMedi.MouseDown, lblSS.MouseDown, lblFed.MouseDown, lblGross.MouseDown, lblPayee.MouseDown, lblWordAmount.MouseDown, lblCompanyAddr2.MouseDown, lblCompanyAddr1.MouseDown, lblCompanyName.MouseDown
        'set boolean Dragging to true – we are dragging the label!
        Dragging = True
        'capture the relative position in to the “offset”
        cursorOffset = e.Location
    End Sub
    ''' <summary>
    ''' Uses the same drag arithmetic as FieldLabel_MouseMove. TextBox1_MouseDown does not change
    ''' the cursor, so this method sets SizeAll on each move while dragging.
    ''' </summary>
    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If Dragging Then
                Me.Cursor = Cursors.SizeAll
                Dim p As New Point
                p = Me.PointToClient(Cursor.Position)
                'changing the location of the dragged label to the new point.
                sender.Location = New Point(p.X - cursorOffset.X, p.Y - cursorOffset.Y)
            End If
        Catch ex As Exception
            ReportError("FormCheckPrint TextBox1 MouseMove " & " line: " & Erl() & " ", ex)
        End Try


    End Sub
    Private Sub TextBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'set dragging false & reset the Cursor
        Dragging = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Walks the form's direct child controls and picks out text boxes and check boxes by the short
    ''' name of their runtime type.
    ''' </summary>
    Private Sub DrawAll(ByVal g As Graphics)
        Try

            Dim cntl As Control
            Dim txtb As TextBox
            Dim chekbx As CheckBox
            Dim struct As String
            Dim rect As Rectangle

            For Each cntl In Me.Controls
                ' The short name is the text after the last dot, so System.Windows.Forms.CheckBox
                ' gives CheckBox. A type from another namespace with the same short name would
                ' also match.
                struct = cntl.GetType.ToString.Substring(cntl.GetType.ToString.LastIndexOf(".") + 1)
                If struct = "TextBox" Then
                    txtb = DirectCast(cntl, TextBox)

                End If
                If struct = "CheckBox" Then
                    chekbx = DirectCast(cntl, CheckBox)
                    rect = chekbx.Bounds
                End If
            Next
        Catch ex As Exception
            ReportError("FormCheckPrint DrawAll " & " line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub CreateHTMLFile()
        Dim pos As Double
        ' The relative path puts the file in the process's current directory. FileMode.Create
        ' truncates any earlier preview, so the seek to the end lands at position zero.
        Dim fs As New FileStream("CheckPreview.htm", FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(fs)
        Try
            sw.BaseStream.Seek(0, SeekOrigin.End)

            ' Converts the saved point size to pixels by multiplying by 1.5, so a 10-point font
            ' becomes 15px. IIf chooses bold or normal weight from the font's Bold flag.
            sw.WriteLine("<body style='font-weight: " & IIf(My.Settings.Font.Bold, "bold", "normal") & ";font-family: " & My.Settings.Font.FontFamily.Name & ";font-size: " & My.Settings.Font.Size * 1.5 & "px;'>")

            pos = 0
            Dim ctrl As Control

            For Each ctrl In Me.Controls
                ' Compares full type names exactly, so only these three control types are written
                ' and subclasses of them are skipped. Hidden controls are left out.
                If ctrl.Visible = True AndAlso (ctrl.GetType.ToString = "System.Windows.Forms.CheckBox" Or ctrl.GetType.ToString = "System.Windows.Forms.Label" Or ctrl.GetType.ToString = "System.Windows.Forms.TextBox") Then
                    ' top adds 1.5/Height*1000 to the control's Y, so on a 500-pixel-tall form Y
                    ' 100 becomes 103px. left rescales X to a 1000-unit width, so X 200 on an
                    ' 800-wide form becomes 250px.
                    sw.WriteLine("<div style='z-index: 101; width: 100%; position: absolute; top:" & ctrl.Location.Y + (1.5 / Me.Height * 1000) & "px;  left:" & Convert.ToDouble(ctrl.Location.X) / Convert.ToDouble(Me.Width) * 1000 & "px; height: 23px'>" & HtmlText(ctrl.Text) & "</div>")
                    pos = ctrl.Location.Y + (1.5 / Me.Height * 1000)
                    ' In three-part mode, every field except the check date, the check amount,
                    ' TextBox1 and lblEmpFormattedName is written a second time, ThreePartOffset
                    ' pixels below the first copy, whose top is held in pos.
                    If ctrl.Name <> "lblCheckDate" And ctrl.Name <> "lblCheckAmt" And ctrl.Name <> "TextBox1" And ctrl.Name <> "lblEmpFormattedName" AndAlso My.Settings.ThreePartCheck = True Then
                        sw.WriteLine("<div style='z-index: 101; width: 100%; position: absolute; top:" & pos + My.Settings.ThreePartOffset & "px;  left:" & Convert.ToDouble(ctrl.Location.X) / Convert.ToDouble(Me.Width) * 1000 & "px; height: 23px'>" & HtmlText(ctrl.Text) & "</div>")
                    End If
                End If
            Next

            sw.WriteLine("</body>")
            ' Closing here flushes the text to disk before StartDocument opens the page, so the
            ' page is complete. The Close in Finally has no further effect after this one, but it
            ' still closes the file when an exception skips this line.
            sw.Close()
            StartDocument("CheckPreview.htm")
        Catch ex As Exception
            ReportError("FormCheckPrint CreateHTML " & " line: " & Erl() & " ", ex)
        Finally
            sw.Close()
        End Try
    End Sub

    Private Function HtmlText(ByVal s As String) As String
        ' Null text yields an empty string rather than an exception.
        If s Is Nothing Then Return ""
        ' Ampersands are replaced first, so the & inside the &lt; and &gt; entities added
        ' afterwards is not escaped a second time.
        Return s.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
    End Function


    Private Sub GetFont()
        Try
            ' ShowApply adds an Apply button to the dialog. Only an OK result reaches
            ' SaveFontSettings, so Cancel leaves the stored font as it was.
            FontDialog1.ShowApply = True
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                SaveFontSettings()
            End If
        Catch ex As Exception
            ReportError("FormCheckPrint GetFont " & " line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the saved font only to the form's direct TextBox and Label children, so check boxes
    ''' keep their own font. It also seeds the font dialog with that font so the dialog opens on the
    ''' current choice.
    ''' </summary>
    Private Sub LoadFontSettings()
        Dim ctrl As Control
        Try
            With My.Settings
                Dim Font As Font = .Font
                For Each ctrl In Me.Controls
                    ' Full type names are compared, so subclasses of TextBox or Label are not
                    ' restyled.
                    If ctrl.GetType.ToString = "System.Windows.Forms.TextBox" Or ctrl.GetType.ToString = "System.Windows.Forms.Label" Then
                        ctrl.Font = Font
                    End If
                Next
                FontDialog1.Font = Font
            End With
        Catch ex As Exception
            ReportError("FormCheckPrint LoadFontSettings " & " line: " & Erl() & " ", ex)
        End Try
    End Sub

End Class
