''' <summary>
''' The tax calculation defaults: the dialog shows the settings, Save writes them in the encoding
''' the paycheck calculation reads, a refused entry saves nothing, and Cancel keeps the old ones.
''' </summary>
Public Class FormOverridesTests

    ''' <summary>
    ''' Default is the program's shared settings instance, so changes here are real settings, which
    ''' is why RunDialog restores them.
    ''' </summary>
    Private ReadOnly Settings As Global.LordeTra.My.MySettings = Global.LordeTra.My.MySettings.Default
    ''' <summary>
    ''' These are the settings the tests set or expect the dialog to change. RunDialog copies and
    ''' restores exactly these names.
    ''' </summary>
    Private ReadOnly Touched() As String = {"FedCalculation", "SSCalculation", "MediCalculation", "DD1Calc", "DD1Title", "DD2Title", "PD4SSMedTaxable"}

    ''' <summary>
    ''' Shows the dialog modally and runs Answer once it is up; restores the touched settings after.
    ''' </summary>
    Private Function RunDialog(ByVal Answer As Action(Of formOverrides)) As DialogResult
        ' The old values are kept before anything is set, so the Finally block can put them back
        ' even if the dialog or an assertion fails.
        Dim Old As New Dictionary(Of String, Object)
        For Each Name As String In Touched
            Old(Name) = Settings(Name)
        Next
        Try
            ' Known start values, for example SSCalculation 7.5%, which the dialog should show as
            ' 7.5 with the percent option chosen.
            Settings.FedCalculation = "Automatic"
            Settings.SSCalculation = "7.5%"
            Settings.MediCalculation = "Automatic"
            Settings.DD1Calc = "0"
            Settings.DD2Title = "Deduction2"
            Settings.PD4SSMedTaxable = False
            Using Watch As New ErrorWatch, Dialog As New formOverrides
                ' Registered before ShowDialog, which does not return until the dialog closes. The
                ' answer runs once the dialog is shown.
                WhenShown(Function(f) f Is Dialog, Sub(f) Answer(Dialog))
                Dim Result As DialogResult = Dialog.ShowDialog()
                Assert.Empty(Watch.Reports)
                Return Result
            End Using
        Finally
            ' Captured before the restore loop, which would otherwise overwrite what the dialog
            ' saved.
            AfterRun = Touched.ToDictionary(Function(n) n, Function(n) Settings(n))
            For Each Name As String In Touched
                Settings(Name) = Old(Name)
            Next
            ' Saving the restored values lets later tests start from them.
            Settings.Save()
        End Try
    End Function

    ' The touched settings as the dialog left them.
    Private AfterRun As Dictionary(Of String, Object)

    <Fact>
    Public Sub SaveWritesTheChosenRulesTitlesAndTaxability()
        Dim ShownSS As String = "", FedBoxesOff As Boolean
        Dim Result = RunDialog(Sub(d)
                                   ShownSS = If(d.rdoSSPerc.Checked, d.txtSSPerc.Text, "")
                                   FedBoxesOff = Not d.txtFedFixed.Enabled And Not d.txtFedPerc.Enabled
                                   d.rdoFedFixed.Checked = True
                                   d.txtFedFixed.Text = "25.50"
                                   d.rdoD1Perc.Checked = True
                                   d.txtD1Perc.Text = "5"
                                   d.txtD1Title.Text = " Union Dues "
                                   d.chkP4SSMedTaxable.Checked = True
                                   d.btnSave.PerformClick()
                               End Sub)
        Assert.Equal(DialogResult.OK, Result)
        Assert.Equal("7.5", ShownSS)
        Assert.True(FedBoxesOff)
        ' A fixed rule is stored as the bare number, so 25.50 becomes 25.5. A percent rule carries
        ' a % sign, so 5 becomes 5%.
        Assert.Equal("25.5", AfterRun("FedCalculation"))
        Assert.Equal("7.5%", AfterRun("SSCalculation"))
        Assert.Equal("Automatic", AfterRun("MediCalculation"))
        Assert.Equal("5%", AfterRun("DD1Calc"))
        ' The title is stored without its leading and trailing spaces.
        Assert.Equal("Union Dues", AfterRun("DD1Title"))
        Assert.True(AfterRun("PD4SSMedTaxable"))
    End Sub

    <Fact>
    Public Sub NegativeAmountIsRefusedAndCancelKeepsTheSettings()
        Dim StillOpen As Boolean, Warned As Object = Nothing, OnTab As String = ""
        Dim Result = RunDialog(Sub(d)
                                   d.txtD2Title.Text = "Changed"
                                   d.rdoMediFixed.Checked = True
                                   ' A negative fixed amount is the entry the dialog must refuse.
                                   d.txtMediFixed.Text = "-3"
                                   d.btnSave.PerformClick()
                                   ' After the refusal the dialog stays open, the tooltip's Tag
                                   ' names the refused box, and that box's tab is brought forward.
                                   Pump(100)
                                   StillOpen = d.Visible
                                   Warned = d.ToolTip1.Tag
                                   OnTab = d.TabControl1.SelectedTab.Name
                                   d.btnCancel.PerformClick()
                               End Sub)
        Assert.Equal(DialogResult.Cancel, Result)
        Assert.True(StillOpen)
        Assert.Equal("txtMediFixed", Warned)
        Assert.Equal("TabMedi", OnTab)
        ' Cancel leaves both the refused Medicare rule and the retitled deduction unsaved.
        Assert.Equal("Automatic", AfterRun("MediCalculation"))
        Assert.Equal("Deduction2", AfterRun("DD2Title"))
    End Sub

End Class
