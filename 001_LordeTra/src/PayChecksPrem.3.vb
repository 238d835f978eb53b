Imports System.Data.SqlServerCe
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.io
Imports System.Runtime.InteropServices
Imports LordeTra.Module1

Partial Public Class PayChecksPrem
    Inherits System.Windows.Forms.Form

    Dim iCurPayPRollYear As Integer

    Private Sub CalculateMonthlyTotals(ByVal WageDrv As DataRowView)
        ' Holds the month number (1 to 12) of the pay period end date, which MonthName turns into
        ' the row label used as the lookup key.
        iCurPayPRollYear = WageDrv("PayPeriodEnding").month
        Dim i As Integer = 0
        Dim MonthFound As Boolean
        Dim dtTotalsRow As ListViewItem

        ' Rows are matched by month name only, so checks from the same month in different years
        ' add into one row.
        For i = 0 To lstViewMonths.Items.Count - 1
            If lstViewMonths.Items.Item(i).Text = MonthName(iCurPayPRollYear) Then
                MonthFound = True
                dtTotalsRow = lstViewMonths.Items.Item(i)
                Exit For
            End If
        Next i

        ' dtTotalsRow is assigned only when a match was found, so it is read only on this branch.
        If MonthFound = True Then
            'Add To the Existing Month Created
            dtTotalsRow.SubItems.Item(1).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) + WageDrv("Gross"))
            dtTotalsRow.SubItems.Item(2).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(2).Text) + WageDrv("Fed"))
            dtTotalsRow.SubItems.Item(3).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(3).Text) + WageDrv("SS"))
            dtTotalsRow.SubItems.Item(4).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(4).Text) + WageDrv("Medicare"))
            dtTotalsRow.SubItems.Item(5).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(5).Text) + WageDrv("StateTax"))
            dtTotalsRow.SubItems.Item(6).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(6).Text) + WageDrv("AEIC"))
            dtTotalsRow.SubItems.Item(7).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(7).Text) + WageDrv("Net"))
            dtTotalsRow.SubItems.Item(8).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(8).Text) + (WageDrv("Gross") * My.Settings.SS941Multiplier))
            dtTotalsRow.SubItems.Item(9).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(9).Text) + (WageDrv("Gross") * My.Settings.Med941Multiplier))

            ' Must run after the gross total above is updated, because it recomputes from the
            ' running gross in subitem 1. For example, 1000 plus 500 gives Calculate941(1500).
            dtTotalsRow.SubItems.Item(10).Text = FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text)))
            ' This is the 941 liability plus federal withholding, so subitems 10 and 2 must both
            ' be updated before this line.
            dtTotalsRow.SubItems.Item(11).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(10).Text) + CDbl(dtTotalsRow.SubItems.Item(2).Text))

        Else
            'Create a new Item and add it
            dtTotalsRow = New ListViewItem
            dtTotalsRow.Text = MonthName(iCurPayPRollYear)

            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Gross"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Fed"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("SS"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Medicare"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("StateTax"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("AEIC"))))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Net"))))

            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Gross") * My.Settings.SS941Multiplier)))
            dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(WageDrv("Gross") * My.Settings.Med941Multiplier)))

            ' Reads back the gross just added and formatted, so the value has already been rounded
            ' to currency.
            dtTotalsRow.SubItems.Add(FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text))))
            ' Holds the same quantity as subitem 11 on an existing row: the 941 amount plus this
            ' check's federal withholding.
            dtTotalsRow.SubItems.Add(FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text)) + CDbl(WageDrv("Fed"))))

            lstViewMonths.Items.Add(dtTotalsRow)

        End If
    End Sub

    Private Sub CurEmpMonthlyTotals()

        ' Cleared first so that each call rebuilds from the grid instead of adding the same checks
        ' again.
        lsvCurEmpMonths.Items.Clear()
        Dim i, j As Integer
        Dim MonthFound As Boolean
        Dim dtTotalsRow As ListViewItem
        Dim curcol As DataGridViewCellCollection

        For i = 0 To WagesDataGridView.RowCount - 1

            curcol = WagesDataGridView.Rows(i).Cells

            ' Reset for every grid row, because dtTotalsRow would otherwise still point at the
            ' previous row's month.
            MonthFound = False

            For j = 0 To lsvCurEmpMonths.Items.Count - 1
                If lsvCurEmpMonths.Items.Item(j).Text = MonthName(CDate(curcol("PayPeriodEnding").Value).Month) Then
                    MonthFound = True
                    dtTotalsRow = lsvCurEmpMonths.Items.Item(j)
                    Exit For
                End If
            Next j

            If MonthFound = True Then
                'Add To the Existing Month Created
                dtTotalsRow.SubItems.Item(1).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(1).Text) + curcol("Gross").Value)
                dtTotalsRow.SubItems.Item(2).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(2).Text) + curcol("Fed").Value)
                dtTotalsRow.SubItems.Item(3).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(3).Text) + curcol("SS").Value)
                dtTotalsRow.SubItems.Item(4).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(4).Text) + curcol("Medicare").Value)
                dtTotalsRow.SubItems.Item(5).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(5).Text) + curcol("StateTax").Value)
                dtTotalsRow.SubItems.Item(6).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(6).Text) + curcol("AEIC").Value)
                dtTotalsRow.SubItems.Item(7).Text = FormatCurrency(CDbl(dtTotalsRow.SubItems.Item(7).Text) + curcol("Net").Value)
                ' Recomputed from the running gross total rather than added per check. This list
                ' has no subitem 11.
                dtTotalsRow.SubItems.Item(8).Text = FormatCurrency(CDbl(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.SS941Multiplier))
                dtTotalsRow.SubItems.Item(9).Text = FormatCurrency(CDbl(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.Med941Multiplier))
                dtTotalsRow.SubItems.Item(10).Text = FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text)))
            Else
                'Create a new Item and add it
                dtTotalsRow = New ListViewItem
                dtTotalsRow.Text = MonthName(CDate(curcol("PayPeriodEnding").Value).Month)

                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("Gross").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("Fed").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("SS").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("Medicare").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("StateTax").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("AEIC").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(curcol("Net").Value)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.SS941Multiplier)))
                dtTotalsRow.SubItems.Add(FormatCurrency(CDbl(CDbl(dtTotalsRow.SubItems.Item(1).Text) * My.Settings.Med941Multiplier)))
                dtTotalsRow.SubItems.Add(FormatCurrency(Calculate941(CDbl(dtTotalsRow.SubItems.Item(1).Text))))

                lsvCurEmpMonths.Items.Add(dtTotalsRow)

            End If

        Next i

    End Sub

    ''' <summary>
    ''' Returns the taxable amount times the sum of the two multipliers. If an error occurs, it
    ''' reports it and returns 0.
    ''' </summary>
    Private Function Calculate941(ByVal Taxable As Double) As Double
        Try
            Dim total941 As Double = CDbl(Taxable * My.Settings.SS941Multiplier) + _
                    CDbl(Taxable * My.Settings.Med941Multiplier)
            Calculate941 = total941
        Catch ex As Exception
            ReportError("PayChecksPrem Calculate941  line: " & Erl() & " ", ex)
        End Try

    End Function
    Private Sub CalculateCheck()
        Try
            ' The Finally block restores the cursor even when the calculation throws.
            Cursor = Cursors.WaitCursor
            CheckCalculate(False)

        Catch ex As Exception
            ReportError("PayChecksPrem btnCalculateCheck line: " & Erl() & " ", ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub CalculateGrossPay()
        Dim Hours, OverTimeHours As Double
        Try

            ' IsNumeric is checked before CDbl so that blank or text input is set to 0 instead of
            ' throwing. Negative values are also written back as 0.
            If IsNumeric(HoursTextBox.Text) = False Then HoursTextBox.Text = 0
            If CDbl(HoursTextBox.Text) < 0 Then HoursTextBox.Text = 0
            If IsNumeric(OvertimeHoursTextBox.Text) = False Then OvertimeHoursTextBox.Text = 0
            If CDbl(OvertimeHoursTextBox.Text) < 0 Then OvertimeHoursTextBox.Text = 0

            Hours = CDbl(HoursTextBox.Text)
            If IsNumeric(OvertimeHoursTextBox.Text) = True Then
                OverTimeHours = CDbl(OvertimeHoursTextBox.Text)
            End If
            ' Uses the current employee's rates, for example 40 × 15 + 5 × 22.5 = 712.5. The
            ' result is stored unformatted. With no current employee this throws, and the error is
            ' reported.
            GrossTextBox.Text = (Hours * EmployeesBindingSource.Current("Rate")) _
                                            + (OverTimeHours * EmployeesBindingSource.Current("OvertimeRate"))
        Catch ex As Exception
            ReportError("PayChecksPrem CalculateGrossPay  line: " & Erl() & " ", ex)
        End Try
    End Sub

    Public Function getRow(ByVal dt As DataTable, ByVal aFilter As String) As System.Data.DataRowView

        Dim dv As System.Data.DataView

        dv = dt.DefaultView
        ' Sets the filter on the table's shared DefaultView, so anything bound to that view sees
        ' the filter too.
        dv.RowFilter = aFilter
        ' Returns only the first match and throws when nothing matches.
        Return dv.Item(0)

    End Function

End Class
