Imports System.Drawing.Printing

Module Module1
    Friend isPremium As Boolean
    Friend DaysLeft As Integer
    ''' <summary>
    ''' "None", or the two-letter state followed by the subscription text, e.g. "VA until 12/31".
    ''' </summary>
    Friend StateMsg As String = "None"
    Friend ProdHDSN As String = ""
    Friend UserName As String = ""
    Friend BusinessName As String = ""
    Friend ErrorEmail As com.belvirio.www.Email.EmailInfo
    Friend FeedbackEmail As com.belvirio.www.Email.EmailInfo
    Friend ServerAnswer As String = ""
    Friend curQtrTotals As QtrTotals

    Private ReadOnly StateNames() As String = Split("AL Alabama,AK Alaska,AZ Arizona,AR Arkansas,CA California,CO Colorado,CT Connecticut,DE Delaware,DC District of Columbia,FL Florida,GA Georgia,HI Hawaii,ID Idaho,IL Illinois,IN Indiana,IA Iowa,KS Kansas,KY Kentucky,LA Louisiana,ME Maine,MD Maryland,MA Massachusetts,MI Michigan,MN Minnesota,MS Mississippi,MO Missouri,MT Montana,NE Nebraska,NV Nevada,NH New Hampshire,NJ New Jersey,NM New Mexico,NY New York,NC North Carolina,ND North Dakota,OH Ohio,OK Oklahoma,OR Oregon,PA Pennsylvania,RI Rhode Island,SC South Carolina,SD South Dakota,TN Tennessee,TX Texas,UT Utah,VT Vermont,VA Virginia,WA Washington,WV West Virginia,WI Wisconsin,WY Wyoming", ",")

    ''' <summary>
    ''' The name of the state whose two letters start StateMsg; the two letters themselves when
    ''' they name no state.
    ''' </summary>
    Friend ReadOnly Property StateName() As String
        Get
            Dim Abbr As String = Mid(StateMsg, 1, 2).ToUpper
            For Each s As String In StateNames
                If s.StartsWith(Abbr & " ") Then Return s.Substring(3)
            Next
            Return Abbr
        End Get
    End Property

    ''' <summary>
    ''' Shows DialogError for the exception. Called from the worker thread too, so the dialog is
    ''' always shown on the thread of the open forms.
    ''' </summary>
    Friend Sub ReportError(ByVal ModuleName As String, ByVal ex As Exception)
        If Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).InvokeRequired Then
            Application.OpenForms(0).Invoke(New Action(Of String, Exception)(AddressOf ReportError), ModuleName, ex)
            Exit Sub
        End If
        DialogError.ModuleName = ModuleName
        DialogError.anError = ex
        DialogError.ShowDialog()
    End Sub

    ''' <summary>
    ''' Turns formatting on for every binding of the screen, as its designer asks: Mono's Binding
    ''' drops the formattingEnabled argument, and a strict binding throws on a null value.
    ''' </summary>
    Friend Sub EnableFormatting(ByVal Parent As Control)
        For Each b As Binding In Parent.DataBindings
            b.FormattingEnabled = True
            AddHandler b.Parse, AddressOf ParseNumber
        Next
        For Each Child As Control In Parent.Controls
            EnableFormatting(Child)
        Next
    End Sub

    ''' <summary>
    ''' Reads a number from a box as .NET's formatting does, with the currency sign and separators
    ''' that the screens show; Mono's binding reads plain digits only. An empty box that shows a
    ''' null gives the null back: .NET reads only a box the user changed, Mono reads every box and
    ''' would keep the cursor in it, and a screen with it from closing.
    ''' </summary>
    Private Sub ParseNumber(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If Not (TypeOf e.Value Is String AndAlso (e.DesiredType.IsPrimitive Or e.DesiredType Is GetType(Decimal))) Then Exit Sub
        Dim b As Binding = sender
        If IsNumeric(e.Value) Then
            e.Value = Convert.ChangeType(CDec(e.Value), e.DesiredType)
        ElseIf e.Value = "" AndAlso IsDBNull(b.BindingManagerBase.Current(b.BindingMemberInfo.BindingField)) Then
            e.Value = DBNull.Value
        End If
    End Sub

    ''' <summary>
    ''' Hands every bound box of the screen on to its record, as .NET's Validate and EndEdit do:
    ''' each box is validated as leaving it does, then each binding writes what the box shows.
    ''' Mono validates only a box that is left, and its EndEdit takes nothing from the boxes.
    ''' </summary>
    Friend Sub HandOnBoxes(ByVal Screen As ContainerControl, ByVal Source As BindingSource)
        Screen.ValidateChildren()
        For Each b As Binding In Source.CurrencyManager.Bindings
            If b.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then b.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' A column's value as text, "" when it is null.
    ''' </summary>
    Friend Function ColumnText(ByVal Value As Object) As String
        If IsDBNull(Value) Then Return "" Else Return CStr(Value)
    End Function

    ''' <summary>
    ''' A yes/no column's value, False when it is null.
    ''' </summary>
    Friend Function ColumnBool(ByVal Value As Object) As Boolean
        Return Not IsDBNull(Value) AndAlso CBool(Value)
    End Function

    ''' <summary>
    ''' Opens an address or a document with the desktop's program for it, as Process.Start does.
    ''' Mono's Process.Start looks up xdg-open for it but does not start it: then it is started here.
    ''' </summary>
    Friend Sub StartDocument(ByVal Target As String)
        Try
            Process.Start(Target)
        Catch ex As System.ComponentModel.Win32Exception When Environment.OSVersion.Platform = PlatformID.Unix
            Process.Start(New ProcessStartInfo("xdg-open", """" & Target & """") With {.UseShellExecute = False})
        End Try
    End Sub

    Friend Function GetCopyright() As String
        Return My.Application.Info.Copyright
    End Function

    ''' <summary>
    ''' Shows the edition and the days left in the main window's title, and which state
    ''' subscription button applies. With ShowMessage the same status is also told in a message.
    ''' </summary>
    Friend Sub ShowUsageStatus(ByVal Premium As Boolean, ByVal ShowMessage As Boolean)
        Dim Status As String = IIf(Premium, "LordeTra Plus - " & DaysLeft & " days left", "LordeTra")
        EzPayroll.Text = Status
        EzPayroll.btnStateSubscriber.Visible = StateMsg <> "None"
        EzPayroll.btnNotaStateSubscriber.Visible = StateMsg = "None"
        If ShowMessage Then MessageBox.Show(Status, "Subscription", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Turns the identifier into a form that can travel in a web address.
    ''' </summary>
    Friend Function Encypher(ByVal Plain As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(Plain)).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
    End Function

    ''' <summary>
    ''' A stable identifier of this machine: the serial of the disk holding the system, where the
    ''' machine tells it, else the machine's own id, else its name.
    ''' </summary>
    Friend Function GetHDSN() As String
        For Each f As String In New String() {"/sys/block/sda/device/serial", "/sys/block/vda/serial", "/sys/block/nvme0n1/device/serial", "/etc/machine-id", "/var/lib/dbus/machine-id"}
            Try
                Dim Id As String = If(IO.File.Exists(f), IO.File.ReadAllText(f).Trim, "")
                If Id <> "" Then Return Id
            Catch ex As Exception
            End Try
        Next
        Return Environment.MachineName
    End Function

    ''' <summary>
    ''' Prints an image of the main window on the chosen printer.
    ''' </summary>
    Friend Sub PrintScreen(ByVal ps As PrinterSettings)
        Using pf As New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
            pf.Form = EzPayroll
            pf.DocumentName = EzPayroll.Text
            pf.PrinterSettings = ps
            pf.PrintAction = PrintAction.PrintToPrinter
            pf.Print()
        End Using
    End Sub

    Private ReadOnly Ones() As String = Split(",One,Two,Three,Four,Five,Six,Seven,Eight,Nine,Ten,Eleven,Twelve,Thirteen,Fourteen,Fifteen,Sixteen,Seventeen,Eighteen,Nineteen", ",")
    Private ReadOnly Tens() As String = Split(",,Twenty,Thirty,Forty,Fifty,Sixty,Seventy,Eighty,Ninety", ",")

    Private Function HundredsToWords(ByVal n As Integer) As String
        Dim Words As String = ""
        If n >= 100 Then Words = Ones(n \ 100) & " Hundred"
        n = n Mod 100
        If n > 0 And Words <> "" Then Words &= " "
        If n >= 20 Then
            Words &= Tens(n \ 10) & IIf(n Mod 10 > 0, "-" & Ones(n Mod 10), "")
        Else
            Words &= Ones(n)
        End If
        Return Words
    End Function

    ''' <summary>
    ''' The written line of a check: "1,234.50" gives "One Thousand Two Hundred Thirty-Four and
    ''' 50/100".
    ''' </summary>
    Friend Function NumToWords(ByVal amount As String) As String
        Dim Value As Decimal = Math.Round(CDec(amount), 2)
        Dim Whole As Long = Math.Floor(Value)
        Dim Cents As Integer = CInt((Value - Whole) * 100)
        Dim Scales() As String = {"", " Thousand", " Million", " Billion"}
        Dim Words As String = ""
        Dim i As Integer = 0
        Do While Whole > 0
            If Whole Mod 1000 > 0 Then Words = Trim(HundredsToWords(Whole Mod 1000) & Scales(i) & " " & Words)
            Whole \= 1000
            i += 1
        Loop
        If Words = "" Then Words = "Zero"
        Return Words & " and " & Format(Cents, "00") & "/100"
    End Function
End Module

Public Enum TransmissionType
    Feedback
    ErrorReport
    FreePremiumStart
    Refresh
End Enum

''' <summary>
''' The event picked in one of MainPrem's event lists; EventID is -1 when none is picked.
''' </summary>
Public Structure SelectedEvent
    Dim EventID As Long
    Dim EmpID As Long
    Dim EmpName As String
End Structure

''' <summary>
''' The year and the span of the duration shown: StartDate is included, EndDate is not.
''' </summary>
Public Structure aQtr
    Dim curYear As Integer
    Dim StartDate As Date
    Dim EndDate As Date
End Structure

Public Structure QtrTotals
    Dim Gross, GrossFed, GrossSSMed, Fed, Medicare, StateTax, SS, Tips, YearGross, AEIC As Double
    Dim SSPerc, EmployeeSSPerc, MedPerc As Double
    Dim NoEmployees As Integer
End Structure

''' <summary>
''' An employee's totals for the check's year, up to and including that check.
''' </summary>
Public Structure YTDFigures
    Dim Gross, Fed, SS, Medicare, State, Tips, AEIC As Double
    Dim PD1, PD2, PD3, PD4, DD1, DD2, DD3, DD4 As Double
End Structure
