Imports System.Reflection

Public Class StartTests

    ''' <summary>
    ''' The start as My.Application makes it: the main form is the EzPayroll MDI parent, and the
    ''' basic edition opens Main as its first child.
    ''' </summary>
    <Fact>
    Public Sub MainFormIsEzPayrollWithTheBasicEmployeeScreen()
        UseFreshDatabase()
        isPremium = False
        NewMainWindow()
        Dim App = LordeTra.My.MyProject.Application
        App.GetType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, Nothing)
        Dim MainWindow As Form = App.GetType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(App)
        Assert.IsType(Of EzPayroll)(MainWindow)
        Assert.True(MainWindow.IsMdiContainer)
        Using Watch As New ErrorWatch
            MainWindow.Show()
            Pump()
            Assert.IsType(Of Main)(MainWindow.MdiChildren(0))
            Assert.Same(MainWindow.MainMenuStrip, CType(MainWindow, EzPayroll).MenuStrip)
            MainWindow.Close()
            Assert.Empty(Watch.Reports)
        End Using
    End Sub

    <Fact>
    Public Sub ReportErrorShowsDialogErrorWithModuleAndException()
        Dim Shown As DialogError = Nothing
        WhenShown(Function(f) TypeOf f Is DialogError, Sub(f)
                                                           Shown = CType(f, DialogError)
                                                           Assert.Equal("Test module line: 0 ", Shown.ModuleName)
                                                           Assert.Equal("boom", Shown.anError.Message)
                                                           Shown.Cancel_Button.PerformClick()
                                                       End Sub)
        ReportError("Test module line: 0 ", New InvalidOperationException("boom"))
        Assert.NotNull(Shown)
        Assert.True(Shown.IsDisposed)
    End Sub

    ''' <summary>
    ''' Settings are saved on exit: a changed one comes back, and so do those left at their
    ''' defaults.
    ''' </summary>
    <Fact>
    Public Sub SavedSettingsComeBackWithTheirDefaults()
        With LordeTra.My.MySettings.Default
            .EmpGridWidth = 600
            .Save()
            .Reload()
            Assert.Equal(600, .EmpGridWidth)
            Assert.Equal("Deduction1", .DD1Title)
            .Reset()
        End With
    End Sub

    ''' <summary>
    ''' An exception that no Catch takes ends in the error report, and the main window stays.
    ''' </summary>
    <Fact>
    Public Sub AnEscapingExceptionIsReportedAndTheProgramGoesOn()
        UseFreshDatabase()
        isPremium = False
        Dim App = LordeTra.My.MyProject.Application
        Dim MainWindow = NewMainWindow()
        MainWindow.Show()
        Pump()
        ' Thrown by a handler that the message loop runs (Mono hides a window whose Paint throws).
        Dim Box As TextBox = CType(MainWindow.MdiChildren(0), Main).LastNameTextBox
        Dim Thrown As Boolean
        AddHandler Box.GotFocus, Sub()
                                     If Thrown Then Exit Sub
                                     Thrown = True
                                     Throw New InvalidOperationException("escaped")
                                 End Sub
        Using Watch As New ErrorWatch
            Box.Focus()
            Pump(500)
            Assert.Contains(Watch.Reports, Function(r) r.EndsWith("escaped"))
        End Using
        Assert.True(MainWindow.Visible)
        MainWindow.Close()
    End Sub

End Class
