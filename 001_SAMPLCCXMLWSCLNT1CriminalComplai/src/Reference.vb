' Two SOAP client proxies for the same criminal complaint service binding have identical members:
' one derives from the WSE3 WebServicesClientProtocol, the other from SoapHttpClientProtocol. Each
' offers three operations: submitting a complaint document, pulling a held response, and releasing
' a held response. Each operation has a blocking form that calls Invoke and an event-based form
' that calls InvokeAsync, and a private callback converts the InvokeCompletedEventArgs into an
' operation-specific completed event. SOAP headers move through public properties.
' HoldResponseValue is sent with a submit, and the pull operation fills EFileIDValue and
' SubmittingAgencyORIValue from the reply. Url and UseDefaultCredentials are shadowed so that
' credentials turned on automatically for a localhost endpoint are turned off again when the
' endpoint moves elsewhere. EFileID is one such header type: it carries an ID string plus any
' unmatched XML attributes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlInclude attributes register these types with the XmlSerializer so that instances of them
''' can be written and read where a message member is declared with a base type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="CriminalComplaintService_3_1Soap", [Namespace]:="http://www.courts.state.mn.us/IS/02"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonDriverLicenseIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonFBIIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonStateIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonSSNIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LanguageTypeCodeTextType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSupplementalStatuteOrdinanceRuleInType))>  _
Public Class CriminalComplaintService_3_1Wse
    Inherits Microsoft.Web.Services3.WebServicesClientProtocol
    
    ''' <summary>
    ''' Header sent with SubmitCriminalComplaintDocument. The framework finds it through the
    ''' property name given in that method's SoapHeader attribute, not through this field.
    ''' </summary>
    Private holdResponseValueField As HoldResponse
    
    ''' <summary>
    ''' Completion delegate, created on the first asynchronous submit and reused by every later one.
    ''' </summary>
    Private SubmitCriminalComplaintDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Filled from the reply headers of PullHeldCriminalComplaintDocumentResponse, because that
    ''' method declares this header with Direction Out; callers read it after the pull returns.
    ''' </summary>
    Private eFileIDValueField As EFileID
    
    Private submittingAgencyORIValueField As SubmittingAgencyORI
    
    Private PullHeldCriminalComplaintDocumentResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' False only while default credentials were switched on by the constructor for a localhost
    ''' URL. Any assignment through the shadowed UseDefaultCredentials makes it True, and from then
    ''' on Url changes leave credentials alone.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' This assignment goes through the shadowed Url setter. With the flag still False, the
        ' setter touches credentials only if the base already held a localhost URL.
        Me.Url = My.MySettings.Default.SAMPLCCXMLWSCLNT1_CriminalComplaintService_CriminalComplaintService_3_1
        ' For example, a URL with host localhost and port 8080 passes the test, so the proxy uses
        ' the process's default credentials.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a remote URL the flag is set as if the caller had chosen, which stops the Url
            ' setter from ever changing credentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' The name HoldResponseValue is referenced as text by the SoapHeader attribute on
    ''' SubmitCriminalComplaintDocument; renaming the property requires changing that attribute too.
    ''' </summary>
    Public Property HoldResponseValue() As HoldResponse
        Get
            Return Me.holdResponseValueField
        End Get
        Set
            Me.holdResponseValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Referenced by name from a SoapHeader attribute on the pull method.
    ''' </summary>
    Public Property EFileIDValue() As EFileID
        Get
            Return Me.eFileIDValueField
        End Get
        Set
            Me.eFileIDValueField = value
        End Set
    End Property
    
    Public Property SubmittingAgencyORIValue() As SubmittingAgencyORI
        Get
            Return Me.submittingAgencyORIValueField
        End Get
        Set
            Me.submittingAgencyORIValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writing to the base property directly skips the shadowed setter, so the flag
                ' stays False.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed so that every caller assignment, even one that repeats the current value, marks
    ''' credentials as explicitly chosen.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event SubmitCriminalComplaintDocumentCompleted As SubmitCriminalComplaintDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event PullHeldCriminalComplaintDocumentResponseCompleted As PullHeldCriminalComplaintDocumentResponseCompletedEventHandler
    
    '''<remarks/>
    Public Event ReleaseHeldCriminalComplaintDocumentResponseCompleted As ReleaseHeldCriminalComplaintDocumentResponseCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("HoldResponseValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/SubmitComplaintTabCharge", Use:=System.Web.[Services].Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SubmitCriminalComplaintDocument(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal CriminalComplaintDocument As CriminalComplaintDocument) As <System.Xml.Serialization.XmlElementAttribute("MessageReceived", [Namespace]:="http://www.courts.state.mn.us/IS/02/")> Boolean
        ' Invoke finds this method by name and reads its SOAP attributes to build the request. It
        ' also attaches HoldResponseValue as a header. Element 0 of the results is the
        ' MessageReceived value, and a SOAP fault comes back as an exception from Invoke rather
        ' than as False.
        Dim results() As Object = Me.Invoke("SubmitCriminalComplaintDocument", New Object() {CriminalComplaintDocument})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SubmitCriminalComplaintDocumentAsync(ByVal CriminalComplaintDocument As CriminalComplaintDocument)
        ' Same as the two-argument overload, with no user state.
        Me.SubmitCriminalComplaintDocumentAsync(CriminalComplaintDocument, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SubmitCriminalComplaintDocumentAsync(ByVal CriminalComplaintDocument As CriminalComplaintDocument, ByVal userState As Object)
        If (Me.SubmitCriminalComplaintDocumentOperationCompleted Is Nothing) Then
            Me.SubmitCriminalComplaintDocumentOperationCompleted = AddressOf Me.OnSubmitCriminalComplaintDocumentOperationCompleted
        End If
        ' Returns at once; the delegate runs when the call completes. The userState value is what
        ' CancelAsync uses to pick this call.
        Me.InvokeAsync("SubmitCriminalComplaintDocument", New Object() {CriminalComplaintDocument}, Me.SubmitCriminalComplaintDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnSubmitCriminalComplaintDocumentOperationCompleted(ByVal arg As Object)
        ' SubmitCriminalComplaintDocumentCompletedEvent is the backing field Visual Basic creates
        ' for the event. When no handler is attached, the results are dropped without building
        ' event args.
        If (Not (Me.SubmitCriminalComplaintDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged, so a failed
            ' call reaches the handler through Error rather than as a thrown exception.
            RaiseEvent SubmitCriminalComplaintDocumentCompleted(Me, New SubmitCriminalComplaintDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/PullHeldCriminalComplaintDocumentResponse", Use:=System.Web.[Services].Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EFileIDValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SubmittingAgencyORIValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function PullHeldCriminalComplaintDocumentResponse(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal PullRequest As PullRequest) As <System.Xml.Serialization.XmlElementAttribute("PullReply", [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> PullReply
        ' After this returns, EFileIDValue and SubmittingAgencyORIValue hold the headers from this
        ' reply. The result is element 0, cast to PullReply.
        Dim results() As Object = Me.Invoke("PullHeldCriminalComplaintDocumentResponse", New Object() {PullRequest})
        Return CType(results(0),PullReply)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PullHeldCriminalComplaintDocumentResponseAsync(ByVal PullRequest As PullRequest)
        Me.PullHeldCriminalComplaintDocumentResponseAsync(PullRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PullHeldCriminalComplaintDocumentResponseAsync(ByVal PullRequest As PullRequest, ByVal userState As Object)
        If (Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted Is Nothing) Then
            Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted = AddressOf Me.OnPullHeldCriminalComplaintDocumentResponseOperationCompleted
        End If
        ' Uses its own cached delegate, so pull completions raise only the pull event.
        Me.InvokeAsync("PullHeldCriminalComplaintDocumentResponse", New Object() {PullRequest}, Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnPullHeldCriminalComplaintDocumentResponseOperationCompleted(ByVal arg As Object)
        If (Not (Me.PullHeldCriminalComplaintDocumentResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Same repackaging as the submit callback, with pull-specific event args.
            RaiseEvent PullHeldCriminalComplaintDocumentResponseCompleted(Me, New PullHeldCriminalComplaintDocumentResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/ReleaseHeldCriminalComplaintDocumentResponse", Use:=System.Web.[Services].Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ReleaseHeldCriminalComplaintDocumentResponse(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal ReleaseRequest As ReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute("ReleaseReply", [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ReleaseReply
        ' No SoapHeader attributes are declared here, so none of the header properties is sent or
        ' updated by a release.
        Dim results() As Object = Me.Invoke("ReleaseHeldCriminalComplaintDocumentResponse", New Object() {ReleaseRequest})
        Return CType(results(0),ReleaseReply)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ReleaseHeldCriminalComplaintDocumentResponseAsync(ByVal ReleaseRequest As ReleaseRequest)
        Me.ReleaseHeldCriminalComplaintDocumentResponseAsync(ReleaseRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReleaseHeldCriminalComplaintDocumentResponseAsync(ByVal ReleaseRequest As ReleaseRequest, ByVal userState As Object)
        If (Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted Is Nothing) Then
            Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted = AddressOf Me.OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted
        End If
        ' Completion is routed to OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted
        ' through the cached delegate.
        Me.InvokeAsync("ReleaseHeldCriminalComplaintDocumentResponse", New Object() {ReleaseRequest}, Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted(ByVal arg As Object)
        ' No event args are built when the release event has no handler.
        If (Not (Me.ReleaseHeldCriminalComplaintDocumentResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReleaseHeldCriminalComplaintDocumentResponseCompleted(Me, New ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Passes userState to the base class, which cancels the pending asynchronous call started
        ' with that same state object.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether a URL counts as a local endpoint for the credential rules. Nothing or
    ''' String.Empty returns False before parsing; other text that is not an absolute URI makes the
    ''' Uri constructor throw.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="CriminalComplaintService_3_1Soap", [Namespace]:="http://www.courts.state.mn.us/IS/02"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonDriverLicenseIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonFBIIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonStateIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonSSNIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LanguageTypeCodeTextType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSupplementalStatuteOrdinanceRuleInType))>  _
Public Class CriminalComplaintService_3_1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Supplied to SubmitCriminalComplaintDocument through the HoldResponseValue property named in
    ''' its SoapHeader attribute.
    ''' </summary>
    Private holdResponseValueField As HoldResponse
    
    Private SubmitCriminalComplaintDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private eFileIDValueField As EFileID
    
    Private submittingAgencyORIValueField As SubmittingAgencyORI
    
    ''' <summary>
    ''' Created lazily by the first asynchronous pull and then reused.
    ''' </summary>
    Private PullHeldCriminalComplaintDocumentResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Same meaning as in the other proxy: False only while the constructor's localhost choice is
    ''' still in effect.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.SAMPLCCXMLWSCLNT1_CriminalComplaintService_CriminalComplaintService_3_1
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    Public Property HoldResponseValue() As HoldResponse
        Get
            Return Me.holdResponseValueField
        End Get
        Set
            Me.holdResponseValueField = value
        End Set
    End Property
    
    Public Property EFileIDValue() As EFileID
        Get
            Return Me.eFileIDValueField
        End Get
        Set
            Me.eFileIDValueField = value
        End Set
    End Property
    
    Public Property SubmittingAgencyORIValue() As SubmittingAgencyORI
        Get
            Return Me.submittingAgencyORIValueField
        End Get
        Set
            Me.submittingAgencyORIValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Goes through MyBase, so the flag is not marked explicit.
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
            ' After any caller assignment, later Url changes leave credentials untouched.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event SubmitCriminalComplaintDocumentCompleted As SubmitCriminalComplaintDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event PullHeldCriminalComplaintDocumentResponseCompleted As PullHeldCriminalComplaintDocumentResponseCompletedEventHandler
    
    '''<remarks/>
    Public Event ReleaseHeldCriminalComplaintDocumentResponseCompleted As ReleaseHeldCriminalComplaintDocumentResponseCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("HoldResponseValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/SubmitComplaintTabCharge", Use:=System.Web.[Services].Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SubmitCriminalComplaintDocument(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal CriminalComplaintDocument As CriminalComplaintDocument) As <System.Xml.Serialization.XmlElementAttribute("MessageReceived", [Namespace]:="http://www.courts.state.mn.us/IS/02/")> Boolean
        ' HoldResponseValue is attached as a header, and element 0 of the results is the
        ' MessageReceived value.
        Dim results() As Object = Me.Invoke("SubmitCriminalComplaintDocument", New Object() {CriminalComplaintDocument})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SubmitCriminalComplaintDocumentAsync(ByVal CriminalComplaintDocument As CriminalComplaintDocument)
        Me.SubmitCriminalComplaintDocumentAsync(CriminalComplaintDocument, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SubmitCriminalComplaintDocumentAsync(ByVal CriminalComplaintDocument As CriminalComplaintDocument, ByVal userState As Object)
        If (Me.SubmitCriminalComplaintDocumentOperationCompleted Is Nothing) Then
            Me.SubmitCriminalComplaintDocumentOperationCompleted = AddressOf Me.OnSubmitCriminalComplaintDocumentOperationCompleted
        End If
        Me.InvokeAsync("SubmitCriminalComplaintDocument", New Object() {CriminalComplaintDocument}, Me.SubmitCriminalComplaintDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnSubmitCriminalComplaintDocumentOperationCompleted(ByVal arg As Object)
        ' The event's backing field is checked so results are dropped when nobody is listening.
        If (Not (Me.SubmitCriminalComplaintDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SubmitCriminalComplaintDocumentCompleted(Me, New SubmitCriminalComplaintDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/PullHeldCriminalComplaintDocumentResponse", Use:=System.Web.[Services].Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EFileIDValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SubmittingAgencyORIValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function PullHeldCriminalComplaintDocumentResponse(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal PullRequest As PullRequest) As <System.Xml.Serialization.XmlElementAttribute("PullReply", [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> PullReply
        ' The reply headers fill EFileIDValue and SubmittingAgencyORIValue, which are read after
        ' this call.
        Dim results() As Object = Me.Invoke("PullHeldCriminalComplaintDocumentResponse", New Object() {PullRequest})
        Return CType(results(0),PullReply)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PullHeldCriminalComplaintDocumentResponseAsync(ByVal PullRequest As PullRequest)
        Me.PullHeldCriminalComplaintDocumentResponseAsync(PullRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PullHeldCriminalComplaintDocumentResponseAsync(ByVal PullRequest As PullRequest, ByVal userState As Object)
        If (Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted Is Nothing) Then
            Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted = AddressOf Me.OnPullHeldCriminalComplaintDocumentResponseOperationCompleted
        End If
        ' Each operation has its own cached delegate, so completions never cross between events.
        Me.InvokeAsync("PullHeldCriminalComplaintDocumentResponse", New Object() {PullRequest}, Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnPullHeldCriminalComplaintDocumentResponseOperationCompleted(ByVal arg As Object)
        If (Not (Me.PullHeldCriminalComplaintDocumentResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PullHeldCriminalComplaintDocumentResponseCompleted(Me, New PullHeldCriminalComplaintDocumentResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/ReleaseHeldCriminalComplaintDocumentResponse", Use:=System.Web.[Services].Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ReleaseHeldCriminalComplaintDocumentResponse(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal ReleaseRequest As ReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute("ReleaseReply", [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ReleaseReply
        ' Sends no headers and updates none.
        Dim results() As Object = Me.Invoke("ReleaseHeldCriminalComplaintDocumentResponse", New Object() {ReleaseRequest})
        Return CType(results(0),ReleaseReply)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ReleaseHeldCriminalComplaintDocumentResponseAsync(ByVal ReleaseRequest As ReleaseRequest)
        Me.ReleaseHeldCriminalComplaintDocumentResponseAsync(ReleaseRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReleaseHeldCriminalComplaintDocumentResponseAsync(ByVal ReleaseRequest As ReleaseRequest, ByVal userState As Object)
        If (Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted Is Nothing) Then
            Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted = AddressOf Me.OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted
        End If
        Me.InvokeAsync("ReleaseHeldCriminalComplaintDocumentResponse", New Object() {ReleaseRequest}, Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReleaseHeldCriminalComplaintDocumentResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so handlers must check them before reading
            ' any result.
            RaiseEvent ReleaseHeldCriminalComplaintDocumentResponseCompleted(Me, New ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Cancels the pending call whose userState matches this object.
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' Text that is not an absolute URI throws from the Uri constructor instead of returning
        ' False.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Uses the same test as the other proxy: port 1024 or higher and host localhost, ignoring
        ' case.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IsNullable:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class EFileID
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Serialized under the element name of the ID property.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' The XmlAnyAttribute on AnyAttr collects attributes of the header element that no other
    ''' member matches when reading, and writes them back out when serializing. This field stays
    ''' Nothing when no such attributes exist.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    '''<remarks/>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class
