Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh database in a temporary folder, and a way to answer the modal
''' dialogs and message boxes that a job opens.
''' </summary>
Friend Module TestSupport

    ''' <summary>
    ''' Points |DataDirectory| at a new temporary folder and creates the database there, as the
    ''' program's start does.
    ''' </summary>
    Friend Function UseFreshDatabase() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "LordeTraTest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        CreateDatabaseIfMissing()
        Return Folder
    End Function

    ''' <summary>
    ''' The main window's default instance, which the program's own code refers to, made anew so
    ''' that no screen of an earlier test is still in it.
    ''' </summary>
    Friend Function NewMainWindow() As EzPayroll
        LordeTra.My.MyProject.Forms.EzPayroll = Nothing
        Return LordeTra.My.MyProject.Forms.EzPayroll
    End Function

    ''' <summary>
    ''' Runs Answer on the first open form that Match accepts, once it shows (a modal dialog or a
    ''' message box opened by the code under test). The timer ticks inside the dialog's own loop.
    ''' </summary>
    Friend Sub WhenShown(ByVal Match As Func(Of Form, Boolean), ByVal Answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Visible AndAlso Match(f) Then
                                       t.Stop()
                                       t.Dispose()
                                       Answer(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Lets the forms' message loop run for a while, so that Load, timers and layout happen.
    ''' </summary>
    Friend Sub Pump(Optional ByVal Milliseconds As Integer = 200)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module

''' <summary>
''' Closes every DialogError that shows while it runs and keeps what it reported, so a test can
''' assert that a job ran without an error report.
''' </summary>
Friend Class ErrorWatch
    Implements IDisposable
    Friend ReadOnly Reports As New List(Of String)
    Private ReadOnly t As New Timer With {.Interval = 50}

    Friend Sub New()
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If TypeOf f Is DialogError AndAlso f.Visible Then
                                       Dim d As DialogError = CType(f, DialogError)
                                       Reports.Add(d.ModuleName & ": " & d.anError.Message)
                                       d.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        t.Dispose()
    End Sub
End Class
