' Displays one employee's pay check and stub, and lets the user save a display font. The
' constructor stores the employee row, the current wage row and the year-to-date figures in
' fields. The Load handler formats those values into the check and stub labels, then titles and
' right-aligns the eight pre-tax and deduction captions from user settings. It then calls
' LoadSettings, LoadFontSettings and SetTooltips in that order, so the tooltips are built from
' captions that are already filled in. SaveFontSettings applies the font chosen in FontDialog1 to
' the labels and text boxes and stores it in settings.
Imports System.Drawing.Printing

Partial Public Class FormCheckPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies FontDialog1's current font on screen and persists it, so the same font can be
    ''' restored in a later session.
    ''' </summary>
    Private Sub SaveFontSettings()
        Try
            Dim c As Control
            For Each c In Me.Controls
                ' Comparing full type names matches only plain TextBox and Label controls, not
                ' derived types. The loop walks only Me.Controls, so controls nested inside
                ' containers keep their font.
                If c.GetType.ToString = "System.Windows.Forms.TextBox" Or _
                   c.GetType.ToString = "System.Windows.Forms.Label" Then
                    c.Font = FontDialog1.Font 'Set the fonts
                End If
            Next
            ' Writing the font into My.Settings and calling Save makes the choice survive a
            ' restart of the program.
            My.Settings.Font = FontDialog1.Font
            My.Settings.Save()
        Catch ex As Exception
            ReportError("FormCheckPrint LoadFontSettings  line: " & Erl() & " ", ex)
        End Try
    End Sub

    ' This method is used when recieving parameters sent from the calling method (Dialog Constructor)
    Public Sub New(ByVal EmpCurrent As Object, ByVal WagesCurrent As Object, ByVal myYtd As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This gets any data from the main form and populates it into the variables used
        CurEmp = EmpCurrent
        ' Load reads these three fields, so they must be set here before the form is shown. CurEmp
        ' and CurWages are indexed by column name, while YTDFig is read by member name with late
        ' binding.
        CurWages = WagesCurrent
        YTDFig = myYtd

        ' Add any initialization after the InitializeComponent() call.
        ' Mono draws the text of an AutoSize label with a border only with compatible text rendering.
        For Each c As Control In Controls
            ' AndAlso ensures the Label cast only runs on controls that really are labels.
            ' Borderless labels keep their default rendering.
            If TypeOf c Is Label AndAlso CType(c, Label).BorderStyle <> BorderStyle.None Then CType(c, Label).UseCompatibleTextRendering = True
        Next
    End Sub

    ''' <summary>
    ''' Disposing on close frees the form's resources, so a closed instance cannot be shown again
    ''' and each check needs a new form.
    ''' </summary>
    Private Sub FormCheckPrint_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormCheckPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If any step below throws, the catch reports it and every later step is skipped. That
        ' includes LoadSettings and SetTooltips, so the form may show only partly filled.
        Try
            ' Recall Positions and print settings from database
            Me.CheckPrintSettingsTableAdapter.Fill(Me.LordeTraDataSet.CheckPrintSettings)
            ' Initalize form and check variable controls, setting text values 
            lblPayee.Text = CurEmp("FormattedName")
            ' Net is formatted to two decimals with digit grouping from the regional settings. The
            ' next line converts this formatted text, not the raw number, so NumToWords receives
            ' text such as "1,234.50".
            lblCheckAmt.Text = FormatNumber(CurWages("Net"), 2)
            lblWordAmount.Text = NumToWords(lblCheckAmt.Text)
            ' CDate throws when CheckDate is empty or not a date, which sends control to the catch
            ' below.
            lblCheckDate.Text = CDate(CurWages("CheckDate")).ToShortDateString
            lblGrossAmt.Text = FormatNumber(CurWages("Gross"), 2)
            lblAEICAmt.Text = FormatNumber(CurWages("AEIC"), 2)
            lblFedTax.Text = FormatNumber(CurWages("Fed"), 2)
            lblSSTax.Text = FormatNumber(CurWages("SS"), 2)
            lblStateTax.Text = FormatNumber(CurWages("StateTax"), 2)
            lblMediTax.Text = FormatNumber(CurWages("Medicare"), 2)
            lblTipAmt.Text = FormatNumber(CurWages("Tips"), 2)

            ' YTDFig is typed Object, so each member here is resolved at run time. A missing
            ' member raises an error only when this line executes.
            lblYTDFedTax.Text = FormatNumber(YTDFig.Fed, 2)
            lblYTDSSTax.Text = FormatNumber(YTDFig.SS, 2)
            lblYTDStateTax.Text = FormatNumber(YTDFig.State, 2)
            lblYTDMediTax.Text = FormatNumber(YTDFig.Medicare, 2)
            lblYTDTipAmt.Text = FormatNumber(YTDFig.Tips, 2)
            lblYTDGrossAmt.Text = FormatNumber(YTDFig.Gross, 2)
            lblYTDAEICAmt.Text = FormatNumber(YTDFig.AEIC, 2)

            ' The columns PD1 to PD4 fill the four pre-tax slots and DD1 to DD4 fill the four
            ' deduction slots, in the same order as the settings titles below.
            lblPreTax1Amt.Text = FormatNumber(CurWages("PD1"), 2)
            lblPreTax2Amt.Text = FormatNumber(CurWages("PD2"), 2)
            lblPreTax3Amt.Text = FormatNumber(CurWages("PD3"), 2)
            lblPreTax4Amt.Text = FormatNumber(CurWages("PD4"), 2)

            lblDed1Amt.Text = FormatNumber(CurWages("DD1"), 2)
            lblDed2Amt.Text = FormatNumber(CurWages("DD2"), 2)
            lblDed3Amt.Text = FormatNumber(CurWages("DD3"), 2)
            lblDed4Amt.Text = FormatNumber(CurWages("DD4"), 2)

            lblYTDPreTax1Amt.Text = FormatNumber(YTDFig.PD1, 2)
            lblYTDPreTax2Amt.Text = FormatNumber(YTDFig.PD2, 2)
            lblYTDPreTax3Amt.Text = FormatNumber(YTDFig.PD3, 2)
            lblYTDPreTax4Amt.Text = FormatNumber(YTDFig.PD4, 2)

            lblYTDDed1Amt.Text = FormatNumber(YTDFig.DD1, 2)
            lblYTDDed2Amt.Text = FormatNumber(YTDFig.DD2, 2)
            lblYTDDed3Amt.Text = FormatNumber(YTDFig.DD3, 2)
            lblYTDDed4Amt.Text = FormatNumber(YTDFig.DD4, 2)

            With My.Settings
                ' Set variables for print layout
                lblCompanyName.Text = .CompanyName
                lblCompanyAddr1.Text = .CompanyAddr1
                lblCompanyAddr2.Text = .CompanyAddr2

                ' Each caption shows its title plus a colon. Its Tag holds the bare title, and the
                ' matching amount label's Tag holds the title plus " Amount".
                lblPreTax1.Text = .PD1Title & ":" 'look up pretax names
                lblPreTax1.Tag = .PD1Title
                lblPreTax1Amt.Tag = .PD1Title & " Amount"

                ' Sets the caption's right edge at the amount label's left edge, using the
                ' caption's width after its new text. For example, an amount at Left 300 and a
                ' caption 80 wide give Left 220.
                lblPreTax1.Left = lblPreTax1Amt.Left - lblPreTax1.Width
                lblPreTax2.Text = .PD2Title & ":" 'look up pretax names
                lblPreTax2.Tag = .PD2Title
                lblPreTax2Amt.Tag = .PD2Title & " Amount"

                lblPreTax2.Left = lblPreTax2Amt.Left - lblPreTax2.Width
                lblPreTax3.Text = .PD3Title & ":" 'look up pretax names
                lblPreTax3.Tag = .PD3Title
                lblPreTax3Amt.Tag = .PD3Title & " Amount"
                lblPreTax3.Left = lblPreTax3Amt.Left - lblPreTax3.Width
                lblPreTax4.Text = .PD4Title & ":" 'look up pretax names
                lblPreTax4.Tag = .PD4Title
                lblPreTax4Amt.Tag = .PD4Title & " Amount"

                lblPreTax4.Left = lblPreTax4Amt.Left - lblPreTax4.Width
                lblDed1.Text = .DD1Title & ":" 'look up Deductions names
                lblDed1.Tag = .DD1Title
                lblDed1Amt.Tag = .DD1Title & " Amount"
                lblDed1.Left = lblDed1Amt.Left - lblDed1.Width
                lblDed2.Text = .DD2Title & ":" 'look up Deductions names
                lblDed2.Tag = .DD2Title
                lblDed2Amt.Tag = .DD2Title & " Amount"
                lblDed2.Left = lblDed2Amt.Left - lblDed2.Width
                lblDed3.Text = .DD3Title & ":" 'look up Deductions names
                lblDed3.Tag = .DD3Title
                lblDed3Amt.Tag = .DD3Title & " Amount"
                lblDed3.Left = lblDed3Amt.Left - lblDed3.Width
                lblDed4.Text = .DD4Title & ":" 'look up Deductions names

                lblDed4.Tag = .DD4Title
                lblDed4Amt.Tag = .DD4Title & " Amount"
                lblDed4.Left = lblDed4Amt.Left - lblDed4.Width

                ' The year-to-date captions follow the same pattern as the current ones, with "YTD
                ' " put in front of the title, the Tags and the amount Tags.
                lblYTDPreTax1.Text = "YTD " & .PD1Title & ":" 'look up pretax names
                lblYTDPreTax1.Tag = "YTD " & .PD1Title
                lblYTDPreTax1Amt.Tag = "YTD " & .PD1Title & " Amount"

                lblYTDPreTax1.Left = lblYTDPreTax1Amt.Left - lblYTDPreTax1.Width
                lblYTDPreTax2.Text = "YTD " & .PD2Title & ":" 'look up pretax names
                lblYTDPreTax2.Tag = "YTD " & .PD2Title
                lblYTDPreTax2Amt.Tag = "YTD " & .PD2Title & " Amount"

                lblYTDPreTax2.Left = lblYTDPreTax2Amt.Left - lblYTDPreTax2.Width
                lblYTDPreTax3.Text = "YTD " & .PD3Title & ":" 'look up pretax names
                lblYTDPreTax3.Tag = "YTD " & .PD3Title
                lblYTDPreTax3Amt.Tag = "YTD " & .PD3Title & " Amount"

                lblYTDPreTax3.Left = lblYTDPreTax3Amt.Left - lblYTDPreTax3.Width
                lblYTDPreTax4.Text = "YTD " & .PD4Title & ":"
                lblYTDPreTax4.Tag = "YTD " & .PD4Title
                lblYTDPreTax4Amt.Tag = "YTD " & .PD4Title & " Amount"

                lblYTDPreTax4.Left = lblYTDPreTax4Amt.Left - lblYTDPreTax4.Width
                lblYTDDed1.Text = "YTD " & .DD1Title & ":" 'look up Deductions names
                lblYTDDed1.Tag = "YTD " & .DD1Title
                lblYTDDed1Amt.Tag = "YTD " & .DD1Title & " Amount"

                lblYTDDed1.Left = lblYTDDed1Amt.Left - lblYTDDed1.Width
                lblYTDDed2.Text = "YTD " & .DD2Title & ":" 'look up Deductions names
                lblYTDDed2.Tag = "YTD " & .DD2Title
                lblYTDDed2Amt.Tag = "YTD " & .DD2Title & " Amount"
                lblYTDDed2.Left = lblYTDDed2Amt.Left - lblYTDDed2.Width
                lblYTDDed3.Text = "YTD " & .DD3Title & ":" 'look up Deductions names
                lblYTDDed3.Tag = "YTD " & .DD3Title
                lblYTDDed3Amt.Tag = "YTD " & .DD3Title & " Amount"
                lblYTDDed3.Left = lblYTDDed3Amt.Left - lblYTDDed3.Width
                lblYTDDed4.Text = "YTD " & .DD4Title & ":" 'look up Deductions names
                lblYTDDed4.Tag = "YTD " & .DD4Title
                lblYTDDed4Amt.Tag = "YTD " & .DD4Title & " Amount"

                lblYTDDed4.Left = lblYTDDed4Amt.Left - lblYTDDed4.Width
            End With
            ' These run after the captions are set and before SetTooltips, so the tooltips pick up
            ' any caption text that these calls change.
            LoadSettings()
            LoadFontSettings()
            SetTooltips()
        Catch ex As Exception
            ReportError("FormCheckPrint Load  line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Has no error handler of its own; an exception here goes to the catch in the Load handler.
    ''' </summary>
    Private Sub SetTooltips()
        ' translate label text to tooltips on the fields for the return routine (settings names)
        Dim c As Control
        For Each c In Me.Controls
            ' The Nothing check keeps controls that have no Tag away from the ToString call.
            If Not IsNothing(c.Tag) Then 'pull the text from the label into a tooltip by mapping the tag
                ' The match is case-sensitive. A control whose Tag contains "Label" takes its text
                ' from the setting whose name is the Tag with its spaces removed; for example, a
                ' Tag of "Gross Label" reads the setting "GrossLabel".
                If c.Tag.ToString.IndexOf("Label") > -1 Then
                    c.Text = My.Settings.Item(Replace(c.Tag, " ", ""))
                End If
            End If
        Next

        ' Each amount's tooltip is its caption's current text with the colon removed. Because the
        ' loop above runs first, captions taken from settings show up in the tooltips.
        ToolTip1.SetToolTip(lblGrossAmt, Replace(lblGross.Text, ":", ""))
        ToolTip1.SetToolTip(lblAEICAmt, Replace(lblAEIC.Text, ":", ""))
        ' The check amount, check date and payee have no caption label, so their tooltips use
        ' fixed text.
        ToolTip1.SetToolTip(lblCheckAmt, "Check Amount")
        ToolTip1.SetToolTip(lblCheckDate, "Check Date")
        ToolTip1.SetToolTip(lblDed1Amt, Replace(lblDed1.Text, ":", ""))
        ToolTip1.SetToolTip(lblDed2Amt, Replace(lblDed2.Text, ":", ""))
        ToolTip1.SetToolTip(lblDed3Amt, Replace(lblDed3.Text, ":", ""))
        ToolTip1.SetToolTip(lblDed4Amt, Replace(lblDed4.Text, ":", ""))

        ToolTip1.SetToolTip(lblPayee, "Employee Name")
        ToolTip1.SetToolTip(lblFedTax, Replace(lblFed.Text, ":", ""))
        ToolTip1.SetToolTip(lblMediTax, Replace(lblMedi.Text, ":", ""))
        ToolTip1.SetToolTip(lblPreTax1Amt, Replace(lblPreTax1.Text, ":", ""))
        ToolTip1.SetToolTip(lblPreTax2Amt, Replace(lblPreTax2.Text, ":", ""))
        ToolTip1.SetToolTip(lblPreTax3Amt, Replace(lblPreTax3.Text, ":", ""))
        ToolTip1.SetToolTip(lblPreTax4Amt, Replace(lblPreTax4.Text, ":", ""))
        ToolTip1.SetToolTip(lblSSTax, Replace(lblSS.Text, ":", ""))
        ToolTip1.SetToolTip(lblStateTax, Replace(lblState.Text, ":", ""))
        ToolTip1.SetToolTip(lblTipAmt, Replace(lblTips.Text, ":", ""))

        ToolTip1.SetToolTip(lblYTDAEICAmt, Replace(lblYTDAEIC.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDGrossAmt, Replace(lblYTDGross.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDSSTax, Replace(lblYTDSS.Text, ":", ""))
        ' This tooltip, unlike the others, is padded with one space on each side.
        ToolTip1.SetToolTip(lblYTDMediTax, " " & Replace(lblYTDMedi.Text, ":", "") & " ")

        ' The year-to-date deduction and pre-tax tooltips copy the "YTD " prefix from their
        ' captions.
        ToolTip1.SetToolTip(lblYTDDed1Amt, Replace(lblYTDDed1.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDDed2Amt, Replace(lblYTDDed2.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDDed3Amt, Replace(lblYTDDed3.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDDed4Amt, Replace(lblYTDDed4.Text, ":", ""))

        ToolTip1.SetToolTip(lblYTDPreTax1Amt, Replace(lblYTDPreTax1.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDPreTax2Amt, Replace(lblYTDPreTax2.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDPreTax3Amt, Replace(lblYTDPreTax3.Text, ":", ""))
        ToolTip1.SetToolTip(lblYTDPreTax4Amt, Replace(lblYTDPreTax4.Text, ":", ""))

        ToolTip1.SetToolTip(lblYTDStateTax, Replace(lblYTDState.Text, ":", ""))
    End Sub

End Class
