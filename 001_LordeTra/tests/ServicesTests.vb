Imports System.Diagnostics
Imports System.Net
Imports System.Reflection

''' <summary>
''' Starts the stand-in for the vendor's web services (stubs/server) for the tests that talk to
''' it, and points the program's web requests at it, as http_proxy does for a user's start.
''' </summary>
Public Class StubServer
    Implements IDisposable
    ''' <summary>
    ''' A new folder under the temp path, named with a GUID, keeps each run's files apart from any
    ''' other.
    ''' </summary>
    Friend ReadOnly Outbox As String = Path.Combine(Path.GetTempPath(), "LordeTraOutbox" & Guid.NewGuid.ToString("N"))
    Friend ReadOnly Proxy As WebProxy
    Private ReadOnly Server As Process

    Public Sub New()
        Directory.CreateDirectory(Outbox)
        Dim Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
        ' The arguments after "--" reach the server rather than dotnet: 0 and the outbox folder.
        Dim Start As New ProcessStartInfo("dotnet", "run --file """ & Path.Combine(Root, "stubs/server/server.cs") & """ -- 0 """ & Outbox & """")
        Start.UseShellExecute = False
        ' Output is redirected so its first line can be read; ReadLine blocks until the server
        ' writes it, and the port is the text after that line's last colon.
        Start.RedirectStandardOutput = True
        Server = Process.Start(Start)
        Dim Ready As String = Server.StandardOutput.ReadLine()
        ' If the server ends without writing, ReadLine gives Nothing and Substring throws.
        Proxy = New WebProxy("http://127.0.0.1:" & Ready.Substring(Ready.LastIndexOf(":"c) + 1))
        ' Each WebRequest that uses the default proxy now goes to the local server.
        WebRequest.DefaultWebProxy = Proxy
    End Sub

    ''' <summary>
    ''' dotnet run starts the built server as its child and ends when it does; Kill would end only
    ''' dotnet run and leave the server running.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' pkill -P signals the processes whose parent is dotnet run; waiting on pkill first makes
        ' sure the signal is sent before waiting for dotnet run to end.
        Process.Start("pkill", "-P " & Server.Id).WaitForExit()
        Server.WaitForExit()
    End Sub
End Class

''' <summary>
''' IClassFixture makes xUnit build one StubServer for all tests in this class and dispose it after
''' the last.
''' </summary>
Public Class ServicesTests
    Implements IClassFixture(Of StubServer)
    Private ReadOnly Stub As StubServer

    Public Sub New(ByVal Stub As StubServer)
        Me.Stub = Stub
        ' Set again for each test because the no-connection test replaces the default proxy and
        ' leaves it replaced.
        WebRequest.DefaultWebProxy = Stub.Proxy
    End Sub

    ''' <summary>
    ''' Answers the InputBoxes that show next, one text each: types it and presses OK.
    ''' </summary>
    Private Shared Sub AnswerInputs(ByVal ParamArray Texts() As String)
        Dim Answers As New Queue(Of String)(Texts)
        Dim Answered As New HashSet(Of Form)
        ' A Windows Forms timer ticks on the UI thread and keeps ticking inside an InputBox's
        ' modal loop, so it can answer boxes opened after this returns.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   ' A visible form with an accept button and a text box counts as
                                   ' an input box; Answered keeps a still-open form from being
                                   ' answered twice, and Exit For allows one answer per tick.
                                   If f.Visible AndAlso Not Answered.Contains(f) AndAlso f.AcceptButton IsNot Nothing AndAlso f.Controls.OfType(Of TextBox).Any Then
                                       Answered.Add(f)
                                       f.Controls.OfType(Of TextBox).First.Text = Answers.Dequeue
                                       ' Disposed once the last text is taken, so no later form
                                       ' reaches an empty queue.
                                       If Answers.Count = 0 Then t.Dispose()
                                       f.AcceptButton.PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Waits for the transmission to finish and returns the form, with its answer in lblMsg.
    ''' </summary>
    Private Shared Function Transmitted() As TransmissionForm
        ' Pumps messages for up to 20 seconds, returning when the form is gone (Nothing), when its
        ' button group shows the end of the transmission, or at the time limit.
        Dim Until As Date = Now.AddSeconds(20)
        Do
            Pump(100)
            Dim Box = Application.OpenForms.OfType(Of TransmissionForm).FirstOrDefault
            If Box Is Nothing OrElse Box.GroupButtons.Visible OrElse Now > Until Then Return Box
        Loop
    End Function

    <Fact>
    Public Sub StartAsksTheSubscriptionServiceAndRunsAsBasic()
        UseFreshDatabase()
        isPremium = True
        DaysLeft = 5
        Dim App = LordeTra.My.MyProject.Application
        ' The startup handler is not public, so it is called by reflection, with the application
        ' as sender and no event arguments.
        App.GetType.GetMethod("MyApplication_Startup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, New Object() {App, Nothing})
        Assert.False(isPremium)
        Assert.Equal(0, DaysLeft)
        Assert.Equal("None", StateMsg)
        Assert.NotEqual("", ProdHDSN)
    End Sub

    <Fact>
    Public Sub ErrorReportReachesTheServiceAndClosesTheDialog()
        isPremium = False
        ' Registered before ReportError, which shows the dialog and waits on it.
        WhenShown(Function(f) TypeOf f Is DialogError, Sub(f)
                                                           CType(f, DialogError).txtUserComments.Text = "It broke"
                                                           CType(f, DialogError).OK_Button.PerformClick()
                                                       End Sub)
        ReportError("Test ReportError line: 0 ", New InvalidOperationException("boom"))
        Dim Box = Transmitted()
        Assert.Equal("Error report has been sent", Box.lblMsg.Text)
        Box.btnCancel.PerformClick()
        ' The outbox is shared by the class's tests, so the report is found by the comment typed
        ' into it; Single fails on none or more than one.
        Dim Mail As String = File.ReadAllText(Directory.GetFiles(Stub.Outbox).Single(Function(m) File.ReadAllText(m).Contains("It broke")))
        Assert.Contains("Error report for", Mail)
        Assert.Contains("boom", Mail)
        Assert.Contains("No state subscription", Mail)
    End Sub

    <Fact>
    Public Sub FeedbackFromTheMenuIsSent()
        Dim MainWindow As New EzPayroll
        ' Answers the two prompts in order: the message, then the reply address.
        AnswerInputs("Nice program", "me@example.test")
        MainWindow.FeedbackMenu.PerformClick()
        Dim Box = Transmitted()
        Assert.Equal("Your Email has been sent", Box.lblMsg.Text)
        Box.btnCancel.PerformClick()
        Assert.True(Directory.GetFiles(Stub.Outbox).Any(Function(m) File.ReadAllText(m).Contains("Nice program")))
        MainWindow.Dispose()
    End Sub

    <Fact>
    Public Sub FreeTrialIsRefusedWithTryAgain()
        Dim MainWindow As New EzPayroll
        AnswerInputs("newuser", "secret")
        MainWindow.FreeTrialMenu.PerformClick()
        Dim Box = Transmitted()
        Assert.Equal("Invalid Login Information", Box.lblMsg.Text)
        Assert.True(Box.btnTryAgain.Visible)
        Box.btnCancel.PerformClick()
        MainWindow.Dispose()
    End Sub

    <Fact>
    Public Sub AboutShowsNoDaysAndRefreshAsksAgain()
        ' Set before the window is made so About opens on no days and no state subscription.
        DaysLeft = 0
        StateMsg = "None"
        UseFreshDatabase()
        isPremium = False
        Dim MainWindow As EzPayroll = NewMainWindow()
        MainWindow.Show()
        Pump()
        Dim About As AboutPrem = Nothing, Days As String = "", State As String = ""
        WhenShown(Function(f) TypeOf f Is AboutPrem, Sub(f)
                                                         About = CType(f, AboutPrem)
                                                         Days = About.lblDays.Text
                                                         State = About.LblStateMsg.Text
                                                         About.btnRefresh.PerformClick()
                                                     End Sub)
        ' The menu opens the box with ShowDialog; under Mono the hiding by Refresh ends it.
        MainWindow.AboutMenu.PerformClick()
        Assert.Equal("0", Days)
        Assert.Equal("No state subscription", State)
        Dim Box = Transmitted()
        Assert.Equal("Refresh Failed", Box.lblMsg.Text)
        ' Blanked, so that only the box's own VisibleChanged redraw fills it in again.
        About.lblDays.Text = ""
        Box.btnCancel.PerformClick()
        Pump()
        Assert.True(About.Visible)
        Assert.Equal("0", About.lblDays.Text)
        About.btnClose.PerformClick()
        Pump()
        Assert.True(About.IsDisposed)
        ' Once About closes, the main window and its menu must be enabled again.
        Assert.True(MainWindow.Enabled)
        Assert.True(MainWindow.MenuStrip.Enabled)
        MainWindow.Dispose()
    End Sub

    <Fact>
    Public Sub WithoutTheServiceEachTransmissionSaysNoInternetConnection()
        ' Port 1 on the local machine has nothing listening, so the request fails to connect.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:1")
        ' A Feedback transmission sends FeedbackEmail, so it is filled in first.
        FeedbackEmail = New com.belvirio.www.Email.EmailInfo With {.Subject = "Feedback", .Body = "x"}
        Dim Box As New TransmissionForm
        Box.Transmission = TransmissionType.Feedback
        Box.Show()
        Box.BeginTransmission()
        Box = Transmitted()
        Assert.Equal("No Internet Connection", Box.lblMsg.Text)
        Assert.True(Box.btnTryAgain.Visible)
        Box.btnCancel.PerformClick()
    End Sub

End Class
