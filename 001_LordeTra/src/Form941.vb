''' <summary>
''' Form 941 for one quarter: the lines worked out from the quarter's totals (curQtrTotals) and the
''' 941 multipliers, with the adjustments and deposits typed in, kept in the Forms941 table.
''' </summary>
Public Class Form941
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Quarter identifies the row of Forms941 this form reads and writes.
    ''' </summary>
    Private ReadOnly Quarter As String
    Private ReadOnly Forms941 As LordeTraDataSet.Forms941DataTable
    Private ReadOnly Forms941TableAdapter As LordeTraDataSetTableAdapters.Forms941TableAdapter
    ''' <summary>
    ''' Row stays Nothing until Load finds the quarter's row or the first Save adds one.
    ''' </summary>
    Private Row As DataRow
    ''' <summary>
    ''' Boxes are keyed by their Forms941 column names, so Save can copy each box into the column of
    ''' the same name.
    ''' </summary>
    Friend ReadOnly Boxes As New Dictionary(Of String, TextBox)
    Friend WithEvents btnSave As New Button
    Friend WithEvents btnCancel As New Button

    ''' <summary>
    ''' Column of Forms941 and its caption, in the order of the form.
    ''' </summary>
    Private Shared ReadOnly Lines() As String = { _
        "EmpCount|Number of employees", "Wages|Wages, tips and other compensation", "Fed|Federal income tax withheld", _
        "TaxableSS|Taxable social security wages", "SSPerc|   social security rate", "TaxableTips|Taxable social security tips", _
        "SSPerc2|   social security tips rate", "TaxableMedicare|Taxable Medicare wages and tips", "MedPerc|   Medicare rate", _
        "SSTax|Social security tax", "TipsTax|Social security tips tax", "MedicareTax|Medicare tax", _
        "TotSSMedTax|Total social security and Medicare taxes", "TaxesBeforeAdj|Total taxes before adjustments", _
        "Adj|Adjustments", "TaxesAfterAdj|Total taxes after adjustments", "AEIC|Advance earned income credit payments", _
        "TaxesAfterAEIC|Total taxes after AEIC", "Deposits|Total deposits for this quarter", "Due|Balance due", "OverPayment|Overpayment"}

    ''' <summary>
    ''' The whole layout is built here. Each entry of Lines fills one row of the two-column panel
    ''' with a label and a box, so the two buttons land together in the row after the last line.
    ''' </summary>
    Public Sub New(ByVal QuarterName As String, ByVal Table As LordeTraDataSet.Forms941DataTable, ByVal Adapter As LordeTraDataSetTableAdapters.Forms941TableAdapter)
        Quarter = QuarterName
        Forms941 = Table
        Forms941TableAdapter = Adapter
        Text = "Form 941 - " & QuarterName
        FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        AutoSize = True
        AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        BackColor = Color.White

        Dim Layout As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True, .Padding = New Padding(10)}
        For Each Line As String In Lines
            Dim Parts() As String = Split(Line, "|")
            Dim Box As New TextBox With {.Name = Parts(0), .Width = 110, .TextAlign = HorizontalAlignment.Right}
            ' Only Adjustments and Deposits are typed in. Only they get the TextChanged handler,
            ' so WorkOut's own writes to the read-only boxes never start WorkOut again.
            Box.ReadOnly = Parts(0) <> "Adj" And Parts(0) <> "Deposits"
            Layout.Controls.Add(New Label With {.Text = Parts(1), .AutoSize = True, .Anchor = AnchorStyles.Left})
            Layout.Controls.Add(Box)
            Boxes.Add(Parts(0), Box)
            If Not Box.ReadOnly Then AddHandler Box.TextChanged, AddressOf Entry_TextChanged
        Next
        btnCancel.Text = "Cancel"
        btnSave.Text = "Save"
        Layout.Controls.Add(btnCancel)
        Layout.Controls.Add(btnSave)
        Controls.Add(Layout)
        ' Esc clicks Cancel. No AcceptButton is set, so Enter does not save.
        CancelButton = btnCancel
    End Sub

    Private Sub Form941_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Appending "" turns a DBNull quarter into an empty string, which never matches a
            ' named quarter. If two rows match, the last one wins.
            For Each r As DataRow In Forms941.Select()
                If r("Quarter") & "" = Quarter Then Row = r
            Next
            If Row IsNot Nothing Then
                ' Only the two typed values are loaded; every other line is worked out again from
                ' the current curQtrTotals rather than read from the row.
                Boxes("Adj").Text = Row("Adj") & ""
                Boxes("Deposits").Text = Row("Deposits") & ""
            End If
            ' This call also covers a quarter with no saved row, where no TextChanged has run yet.
            WorkOut()
        Catch ex As Exception
            ReportError("Form941 Load line: " & Erl() & " ", ex)
        End Try
    End Sub

    Private Sub Entry_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        WorkOut()
    End Sub

    ''' <summary>
    ''' The grouped text that Put writes, such as "1,234.50", reads back through IsNumeric and CDbl.
    ''' Empty or non-numeric text counts as 0.
    ''' </summary>
    Private Function Amount(ByVal Name As String) As Double
        If IsNumeric(Boxes(Name).Text) Then Return CDbl(Boxes(Name).Text)
        Return 0
    End Function

    ''' <summary>
    ''' Cents are rounded away from zero: 0.125 becomes 0.13, not the 0.12 of banker's rounding.
    ''' FormatNumber then adds the culture's digit grouping.
    ''' </summary>
    Private Sub Put(ByVal Name As String, ByVal Value As Double)
        Boxes(Name).Text = FormatNumber(Math.Round(Value, 2, MidpointRounding.AwayFromZero), 2)
    End Sub

    ''' <summary>
    ''' Each line reads the boxes already filled above it through Amount, so later lines work from
    ''' the rounded cents shown. With TaxableSS 1,000.00 and SSRate 0.1, SSTax is 100.00. Due and
    ''' OverPayment cannot both be above zero: with 500.00 after AEIC and 650.00 deposited, Due is
    ''' 0.00 and OverPayment is 150.00.
    ''' </summary>
    Private Sub WorkOut()
        Dim SSRate As Double = My.Settings.SS941Multiplier
        Dim MedRate As Double = My.Settings.Med941Multiplier
        With curQtrTotals
            Boxes("EmpCount").Text = .NoEmployees
            Put("Wages", .Gross + .Tips)
            Put("Fed", .Fed)
            ' Tips come out of the social security wages because they are taxed on their own line,
            ' while the Medicare line uses all of GrossSSMed.
            Put("TaxableSS", .GrossSSMed - .Tips)
            ' The rates are shown as the raw setting values, and the taxes below multiply by the
            ' Double itself, not by the text in the box.
            Boxes("SSPerc").Text = SSRate
            Put("TaxableTips", .Tips)
            Boxes("SSPerc2").Text = SSRate
            Put("TaxableMedicare", .GrossSSMed)
            Boxes("MedPerc").Text = MedRate
            Put("SSTax", Amount("TaxableSS") * SSRate)
            Put("TipsTax", Amount("TaxableTips") * SSRate)
            Put("MedicareTax", Amount("TaxableMedicare") * MedRate)
            Put("TotSSMedTax", Amount("SSTax") + Amount("TipsTax") + Amount("MedicareTax"))
            Put("TaxesBeforeAdj", Amount("Fed") + Amount("TotSSMedTax"))
            Put("TaxesAfterAdj", Amount("TaxesBeforeAdj") + Amount("Adj"))
            Put("AEIC", .AEIC)
            Put("TaxesAfterAEIC", Amount("TaxesAfterAdj") - Amount("AEIC"))
            Put("Due", Math.Max(0, Amount("TaxesAfterAEIC") - Amount("Deposits")))
            Put("OverPayment", Math.Max(0, Amount("Deposits") - Amount("TaxesAfterAEIC")))
        End With
    End Sub

    ''' <summary>
    ''' The first save of a quarter adds its row. Every box goes to its column, the worked-out lines
    ''' and the rates included.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Row Is Nothing Then
                Row = Forms941.NewRow()
                Row("Quarter") = Quarter
                Forms941.Rows.Add(Row)
            End If
            For Each Name As String In Boxes.Keys
                Row(Name) = Boxes(Name).Text
            Next
            Forms941TableAdapter.Update(Forms941)
            ' A new row's key is the database's: fill again.
            Forms941TableAdapter.Fill(Forms941)
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            ReportError("Form941 Save line: " & Erl() & " ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is written on Cancel: typed changes live only in the boxes, and Row is not touched.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
End Class
