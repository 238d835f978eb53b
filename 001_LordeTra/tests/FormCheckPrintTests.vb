''' <summary>
''' Printing a paycheck: the check form filled from an employee, a check and the year's totals,
''' its layout kept in CheckPrintSettings, and the amount in words.
''' </summary>
Public Class FormCheckPrintTests

    ''' <summary>
    ''' Opens the check form as the paychecks screen does, with the rows as DataRowViews.
    ''' </summary>
    Private Function OpenCheck() As FormCheckPrint
        ' As the program's start sets it.
        Application.SetCompatibleTextRenderingDefault(False)
        ' The dataset is built in memory with one employee and one check, and no table adapter is
        ' used here.
        Dim ds As New LordeTraDataSet
        Dim Emp = ds.Employees.NewEmployeesRow()
        Emp.FormattedName = "John Q Public"
        ds.Employees.AddEmployeesRow(Emp)
        Dim Check = ds.Wages.NewWagesRow()
        Check.CheckDate = #3/14/2024#
        ' Every money column gets a value, zeros included, so a read through the typed row
        ' properties never meets DBNull, which throws. Net 812.07 is the value the amount and
        ' words assertions expect.
        Check.Gross = 1000D : Check.Net = 812.07D : Check.Fed = 100D : Check.SS = 62D
        Check.Medicare = 14.5D : Check.StateTax = 11.43D : Check.Tips = 0D : Check.AEIC = 0D
        Check.PD1 = 0D : Check.PD2 = 0D : Check.PD3 = 0D : Check.PD4 = 0D
        Check.DD1 = 0D : Check.DD2 = 0D : Check.DD3 = 0D : Check.DD4 = 0D
        ds.Wages.AddWagesRow(Check)
        ' The year-to-date figures differ from the check's own (Gross 3000 against 1000, State
        ' 34.29 against 11.43), so the test can tell which label shows which.
        Dim Ytd As New YTDFigures With {.Gross = 3000, .Fed = 300, .SS = 186, .Medicare = 43.5, .State = 34.29, .PD1 = 1250}
        ' DefaultView(0) gives DataRowViews, the row type the paychecks screen passes, rather than
        ' the typed rows.
        Dim CheckForm As New FormCheckPrint(ds.Employees.DefaultView(0), ds.Wages.DefaultView(0), Ytd)
        CheckForm.Show()
        Pump()
        Return CheckForm
    End Function

    ''' <summary>
    ''' The dark pixels that a label draws inside its border.
    ''' </summary>
    Private Function InkInside(ByVal Field As Label) As Integer
        ' Renders the label, as it draws on screen, into a bitmap of its own size.
        Using Image As New Drawing.Bitmap(Field.Width, Field.Height)
            Field.DrawToBitmap(Image, New Drawing.Rectangle(0, 0, Field.Width, Field.Height))
            ' Starting at 2 and stopping 3 short of each edge skips the border lines, so only text
            ' is counted. A pixel with brightness below 0.5 counts as ink. A label under 5 pixels
            ' wide or high gives an empty loop and 0.
            For x = 2 To Field.Width - 3
                For y = 2 To Field.Height - 3
                    If Image.GetPixel(x, y).GetBrightness < 0.5 Then InkInside += 1
                Next
            Next
        End Using
    End Function

    <Fact>
    Public Sub OpeningACheckShowsItsAmountsAndTheAmountInWords()
        UseFreshDatabase()
        Using Watch As New ErrorWatch
            Dim CheckForm = OpenCheck()
            Assert.Equal("John Q Public", CheckForm.lblPayee.Text)
            Assert.Equal("812.07", CheckForm.lblCheckAmt.Text)
            ' 812.07 gives the whole dollars in words and the cents as 07/100, padded to two
            ' digits.
            Assert.Equal("Eight Hundred Twelve and 07/100", CheckForm.lblWordAmount.Text)
            ' The date is compared through ToShortDateString, so the test holds under any culture.
            Assert.Equal(#3/14/2024#.ToShortDateString, CheckForm.lblCheckDate.Text)
            Assert.Equal("1,000.00", CheckForm.lblGrossAmt.Text)
            Assert.Equal("11.43", CheckForm.lblStateTax.Text)
            Assert.Equal("3,000.00", CheckForm.lblYTDGrossAmt.Text)
            Assert.Equal("34.29", CheckForm.lblYTDStateTax.Text)
            Assert.Equal("1,250.00", CheckForm.lblYTDPreTax1Amt.Text)
            ' The federal tax caption comes from settings, not from a fixed text.
            Assert.Equal(Global.LordeTra.My.Settings.FedTaxLabel, CheckForm.lblFed.Text)
            ' The bordered amount fields draw their text, not only the border.
            For Each Field As Label In New Label() {CheckForm.lblPayee, CheckForm.lblCheckAmt, CheckForm.lblWordAmount}
                ' More than 10 dark pixels inside the border means text was drawn, not just the
                ' frame.
                Assert.True(InkInside(Field) > 10, Field.Name)
            Next
            CheckForm.Close()
            ' Checked after Close, so anything reported while closing is counted too.
            Assert.Empty(Watch.Reports)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedLayoutComesBackOnTheNextOpening()
        UseFreshDatabase()
        Using Watch As New ErrorWatch
            Dim CheckForm = OpenCheck()
            ' This location is what the second opening must bring back.
            CheckForm.lblPayee.Location = New Drawing.Point(300, 200)
            ' Hides the gross amount through the Add/Remove dialog.
            WhenShown(Function(f) TypeOf f Is formCheckPrintFields,
                      Sub(f)
                          Dim Fields = CType(f, formCheckPrintFields)
                          ' The field is found by its caption in the visible list, hidden, and the
                          ' dialog is closed with Done.
                          Fields.lstVisible.FindItemWithText("Gross Amount", False, 0, False).Selected = True
                          Fields.btnHide.PerformClick()
                          Fields.btnDone.PerformClick()
                      End Sub)
            ' The answer above is registered first, because this click opens the Add/Remove
            ' dialog.
            CheckForm.ShowHideToolStripMenuItem.PerformClick()
            Assert.False(CheckForm.lblGrossAmt.Visible)
            ' Save stores the location and the hidden field before Close. Without it, the second
            ' opening would show the old layout.
            CheckForm.SaveToolStripMenuItem.PerformClick()
            CheckForm.Close()

            CheckForm = OpenCheck()
            Assert.Equal(New Drawing.Point(300, 200), CheckForm.lblPayee.Location)
            Assert.False(CheckForm.lblGrossAmt.Visible)
            ' A field left alone stays visible, so hiding affected only the chosen one.
            Assert.True(CheckForm.lblFedTax.Visible)
            CheckForm.Close()
            Assert.Empty(Watch.Reports)
        End Using
        ' Under Mono, Save writes every setting it did not set as empty: put the defaults back.
        Global.LordeTra.My.Settings.Reset()
    End Sub

    ''' <summary>
    ''' Preview hands the page it writes to the desktop's browser (the stand-in's log).
    ''' </summary>
    <Fact>
    Public Sub PreviewHandsThePageToTheBrowser()
        UseFreshDatabase()
        ' The log file's name is passed through the environment variable. The test then waits for
        ' the page name to appear in this file.
        Dim Log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("LORDETRA_BROWSER_LOG", Log)
        ' The stubs/bin folder five levels above the test binaries is put first on PATH, joined
        ' with ':' as on Unix-like systems, so a browser there is found before any other.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/bin")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Using Watch As New ErrorWatch
            Dim CheckForm = OpenCheck()
            ' The preview dialog is recognised by its caption and accepted as soon as it shows.
            WhenShown(Function(f) f.Text = "Check Preview and Print", Sub(f) f.DialogResult = DialogResult.OK)
            CheckForm.PreviewToolStripMenuItem.PerformClick()
            ' Polls for up to 10 seconds, because the log is written by another program and may
            ' appear after the click returns.
            Dim Until As Date = Now.AddSeconds(10)
            Do While Now < Until AndAlso Not File.ReadAllText(Log).Contains("CheckPreview.htm")
                Pump()
            Loop
            Assert.Contains("CheckPreview.htm", File.ReadAllText(Log))
            CheckForm.Close()
            Assert.Empty(Watch.Reports)
        End Using
    End Sub

    <Fact>
    Public Sub NumToWordsWritesTheAmountAsOnACheck()
        ' Cents always get two digits, as 45.00 gives 00/100 and 0.99 gives Zero and 99/100. The
        ' thousands commas in the input are accepted.
        Assert.Equal("Forty-Five and 00/100", NumToWords("45.00"))
        Assert.Equal("One Thousand Two Hundred Thirty-Four and 50/100", NumToWords("1,234.50"))
        ' In 2,000,015.09 the empty thousands group is left out, giving Two Million Fifteen.
        Assert.Equal("Two Million Fifteen and 09/100", NumToWords("2,000,015.09"))
        Assert.Equal("Zero and 99/100", NumToWords("0.99"))
    End Sub

End Class
