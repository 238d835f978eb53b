' Client for a SOAP service with two operations, StartFreePremTrial and GetDaysLeft, each of which
' exchanges one PremiumUsers record. Each operation has a blocking call, which replaces the
' caller's record with the server's reply. It also has an Async pair that starts the call through
' InvokeAsync and later raises a Completed event whose arguments carry the reply. The endpoint
' comes from application settings. The Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag, so default credentials are switched on only for a local
' endpoint and dropped again when the address moves away from it, unless the caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.belvirio.Subscriptions
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SubscriptionsSoap", [Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/")>  _
    Partial Public Class Subscriptions
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for StartFreePremTrialAsync, created on first use and reused for
        ''' every later call.
        ''' </summary>
        Private StartFreePremTrialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDaysLeftOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller, rather than the constructor, has decided UseDefaultCredentials;
        ''' the Url setter then leaves that choice alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter, but MyBase.Url is still unset here, so
            ' IsLocalFileSystemWebService returns False for it and credentials are not touched.
            Me.Url = My.MySettings.Default.LordeTra_com_belvirio_FreePremTrial_FreePremTrial1003
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The UseDefaultCredentials setter on the line above has just set the flag to
                ' True, so it is reset here. This marks the choice as the constructor's, so a
                ' later move to a non-local Url can still undo it. Swapping these two lines would
                ' leave the flag True and block that.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With a non-local starting endpoint the flag is set, so a later change from a
                ' local address to a remote one will not clear credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are turned off only when all three conditions hold: the
                ' current address is local, the constructor rather than the caller turned them on,
                ' and the new address is not local. For example, moving from localhost on port
                ' 8080 to a remote host clears them, while moving to localhost on port 9000 keeps
                ' them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment through this property, even of the current value, marks the
                ' choice as the caller's.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event StartFreePremTrialCompleted As StartFreePremTrialCompletedEventHandler
        
        Public Event GetDaysLeftCompleted As GetDaysLeftCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call that sends PremiumUser as the only parameter and waits for the reply.
        ''' Because the parameter is ByRef, the caller's variable afterwards refers to the
        ''' PremiumUsers object built from the response, not the one passed in, so any values the
        ''' server returns are read from that variable after the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/StartFreePremTrial", RequestNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/", ResponseNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub StartFreePremTrial(ByRef PremiumUser As PremiumUsers)
            Dim results() As Object = Me.Invoke("StartFreePremTrial", New Object() {PremiumUser})
            PremiumUser = CType(results(0),PremiumUsers)
        End Sub
        
        Public Overloads Sub StartFreePremTrialAsync(ByVal PremiumUser As PremiumUsers)
            Me.StartFreePremTrialAsync(PremiumUser, Nothing)
        End Sub
        
        Public Overloads Sub StartFreePremTrialAsync(ByVal PremiumUser As PremiumUsers, ByVal userState As Object)
            ' The callback delegate is built once and cached in the field, so repeated calls share
            ' it.
            If (Me.StartFreePremTrialOperationCompleted Is Nothing) Then
                Me.StartFreePremTrialOperationCompleted = AddressOf Me.OnStartFreePremTrialOperationCompleted
            End If
            ' Returns at once; userState identifies this call in the Completed event and in
            ' CancelAsync.
            Me.InvokeAsync("StartFreePremTrial", New Object() {PremiumUser}, Me.StartFreePremTrialOperationCompleted, userState)
        End Sub
        
        Private Sub OnStartFreePremTrialOperationCompleted(ByVal arg As Object)
            ' StartFreePremTrialCompletedEvent is the backing delegate Visual Basic creates for
            ' the event; it is Nothing while no handler is attached, and in that case the result
            ' is dropped without building event arguments.
            If (Not (Me.StartFreePremTrialCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync passes to the callback; its
                ' Results array holds the reply, or Error and Cancelled say why there is none.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StartFreePremTrialCompleted(Me, New StartFreePremTrialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same exchange as StartFreePremTrial under the GetDaysLeft action: PremiumUser goes out,
        ''' and the caller's variable is replaced by the server's PremiumUsers reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/GetDaysLeft", RequestNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/", ResponseNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GetDaysLeft(ByRef PremiumUser As PremiumUsers)
            Dim results() As Object = Me.Invoke("GetDaysLeft", New Object() {PremiumUser})
            PremiumUser = CType(results(0),PremiumUsers)
        End Sub
        
        Public Overloads Sub GetDaysLeftAsync(ByVal PremiumUser As PremiumUsers)
            Me.GetDaysLeftAsync(PremiumUser, Nothing)
        End Sub
        
        Public Overloads Sub GetDaysLeftAsync(ByVal PremiumUser As PremiumUsers, ByVal userState As Object)
            ' Same lazily created, cached callback as for StartFreePremTrial.
            If (Me.GetDaysLeftOperationCompleted Is Nothing) Then
                Me.GetDaysLeftOperationCompleted = AddressOf Me.OnGetDaysLeftOperationCompleted
            End If
            Me.InvokeAsync("GetDaysLeft", New Object() {PremiumUser}, Me.GetDaysLeftOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDaysLeftOperationCompleted(ByVal arg As Object)
            ' Same guard: the event is raised only when a handler is attached.
            If (Not (Me.GetDaysLeftCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDaysLeftCompleted(Me, New GetDaysLeftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes userState to the base class, which cancels the pending asynchronous call started
        ''' with that same state object; its Completed event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local: Nothing or an empty address gives False;
        ''' otherwise the host must be localhost, compared ignoring case, and the port must be at
        ''' least 1024.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' An address without an explicit port takes the scheme's default, so localhost over
            ' http gets port 80 and counts as not local.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/LordeTraPrem/")>  _
    Partial Public Class PremiumUsers
        
        ''' <summary>
        ''' PremiumUsers is the record both operations exchange; XmlSerializer maps each public
        ''' property below to an element in the service namespace, and the server's reply comes back
        ''' in the same shape.
        ''' </summary>
        Private hDSNField As String
        
        Private userNameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Held as text, like every field here, so callers must parse it before using it as a
        ''' number.
        ''' </summary>
        Private daysLeftField As String
        
        Private stateMessageField As String
        
        Private msgField As String
        
        Public Property HDSN() As String
            Get
                Return Me.hDSNField
            End Get
            Set
                Me.hDSNField = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property DaysLeft() As String
            Get
                Return Me.daysLeftField
            End Get
            Set
                Me.daysLeftField = value
            End Set
        End Property
        
        Public Property StateMessage() As String
            Get
                Return Me.stateMessageField
            End Get
            Set
                Me.stateMessageField = value
            End Set
        End Property
        
        Public Property Msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for StartFreePremTrialCompleted; e.PremiumUser holds the server's reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub StartFreePremTrialCompletedEventHandler(ByVal sender As Object, ByVal e As StartFreePremTrialCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for GetDaysLeftCompleted; e.PremiumUser holds the server's reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetDaysLeftCompletedEventHandler(ByVal sender As Object, ByVal e As GetDaysLeftCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class StartFreePremTrialCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The Results array from the asynchronous call; element 0 is the reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property PremiumUser() As PremiumUsers
            Get
                ' Throws if the call failed or was cancelled, so check e.Error and e.Cancelled
                ' before reading this property to avoid the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PremiumUsers)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDaysLeftCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as in StartFreePremTrialCompletedEventArgs: element 0 is the GetDaysLeft
        ''' reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property PremiumUser() As PremiumUsers
            Get
                ' As above, an error or cancellation is raised as an exception before results is
                ' read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PremiumUsers)
            End Get
        End Property
    End Class
    
End Namespace
