' Client for a SOAP service with one operation, SendEmail, which sends an EmailInfo message
' together with an IncludeIP flag and returns a string reply. The call can block through
' SendEmail, or run through SendEmailAsync, which starts InvokeAsync and later raises
' SendEmailCompleted with a SendEmailCompletedEventArgs holding the reply. Endpoint and credential
' handling match the subscriptions client. The address comes from settings, and the
' useDefaultCredentialsSetExplicitly flag, shared by the constructor, the Url setter and the
' UseDefaultCredentials setter, keeps default credentials only for a local endpoint unless the
' caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.belvirio.www.Email
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EmailServiceSoap", [Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/")>  _
    Partial Public Class EmailService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first SendEmailAsync call and reused afterwards.
        ''' </summary>
        Private SendEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' MyBase.Url is still unset during this assignment, so the Url setter leaves
            ' credentials alone.
            Me.Url = My.MySettings.Default.LordeTra_com_belvirio_www1_EmailService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Reset after the property setter set it to True, so the constructor's choice can
                ' still be undone by a later move to a non-local Url.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when leaving a local address for a non-local one,
                ' and only if the caller never set UseDefaultCredentials.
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
                MyBase.UseDefaultCredentials = value
                ' Marks any assignment as the caller's, which protects it from the Url setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event SendEmailCompleted As SendEmailCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call: Info and IncludeIP are sent as two parameters in that order, and element
        ''' 0 of the reply is returned as the string result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.belvirio.com/belvirio/jigarosoftware/SendEmail", RequestNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/", ResponseNamespace:="http://www.belvirio.com/belvirio/jigarosoftware/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendEmail(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean) As String
            Dim results() As Object = Me.Invoke("SendEmail", New Object() {Info, IncludeIP})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendEmailAsync(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean)
            Me.SendEmailAsync(Info, IncludeIP, Nothing)
        End Sub
        
        Public Overloads Sub SendEmailAsync(ByVal Info As EmailInfo, ByVal IncludeIP As Boolean, ByVal userState As Object)
            ' The shared callback delegate is created on first use and cached.
            If (Me.SendEmailOperationCompleted Is Nothing) Then
                Me.SendEmailOperationCompleted = AddressOf Me.OnSendEmailOperationCompleted
            End If
            ' Returns immediately; the reply arrives through SendEmailCompleted, tagged with
            ' userState.
            Me.InvokeAsync("SendEmail", New Object() {Info, IncludeIP}, Me.SendEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendEmailOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is attached, and the reply is discarded.
            If (Not (Me.SendEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendEmailCompleted(Me, New SendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending SendEmailAsync call that was started with this userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A non-empty address that is not a valid absolute URI makes this constructor throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Local means localhost, in any letter case, on port 1024 or above; for example,
            ' localhost on port 8080 is local, while localhost on the default http port 80 is not.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.belvirio.com/belvirio/jigarosoftware/")>  _
    Partial Public Class EmailInfo
        
        ''' <summary>
        ''' EmailInfo carries the message; XmlSerializer writes each public property as an element
        ''' in the service namespace, and any property left Nothing is omitted.
        ''' </summary>
        Private subjectField As String
        
        Private senderField As String
        
        Private recipientField As String
        
        Private replyToField As String
        
        Private bodyField As String
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        Public Property Sender() As String
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        Public Property Recipient() As String
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property ReplyTo() As String
            Get
                Return Me.replyToField
            End Get
            Set
                Me.replyToField = value
            End Set
        End Property
        
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for SendEmailCompleted; e.Result holds the string reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SendEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The Results array from InvokeAsync; element 0 is the string reply.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled, so check e.Error and e.Cancelled
                ' before reading Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
