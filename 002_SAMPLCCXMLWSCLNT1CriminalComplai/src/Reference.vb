' Acts as a SOAP client for a criminal complaint service with three operations: submitting a
' complaint document, pulling a held response, and releasing a held response. Each operation has a
' blocking form that calls Invoke and casts the first result. Each also has an asynchronous form
' that calls InvokeAsync with a cached callback, which turns the completion into a typed event.
' SOAP headers travel through proxy properties: HoldResponseValue is sent with a submission, while
' EFileIDValue and SubmittingAgencyORIValue are filled from the reply to a pull. The remaining
' classes are XML-serializable shapes for headers, requests and replies, bound to the service's
' XML namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' All HTTP and SOAP handling is inherited from SoapHttpClientProtocol. The XmlInclude entries
''' register six extra types with the XML serializer, so objects of those types can be written and
''' read where the messages declare a less specific type. Any further such type placed in a message
''' needs its own entry here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonSSNIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonFBIIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonStateIDType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LanguageTypeCodeTextType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSupplementalStatuteOrdinanceRuleInType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PersonDriverLicenseIDType)),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="CriminalComplaintService_3_1Soap", [Namespace]:="http://www.courts.state.mn.us/IS/02")>  _
Public Class CriminalComplaintService_3_1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Backing store for the header sent with SubmitCriminalComplaintDocument. The SoapHeader
    ''' attribute on that method finds the HoldResponseValue property by name, so the value must be
    ''' assigned before the call, and renaming the property breaks the binding.
    ''' </summary>
    Private holdResponseValueField As HoldResponse
    
    ''' <summary>
    ''' Completion delegate for the asynchronous submit, created on the first asynchronous call and
    ''' then reused for every later one on this proxy instance.
    ''' </summary>
    Private SubmitCriminalComplaintDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Filled from the EFileID header of the reply to PullHeldCriminalComplaintDocumentResponse,
    ''' because that method declares the header with Direction Out. It holds the value from the most
    ''' recent pull and is only meaningful after that call has returned.
    ''' </summary>
    Private eFileIDValueField As EFileID
    
    ''' <summary>
    ''' Filled the same way as eFileIDValueField, from the SubmittingAgencyORI header of a pull
    ''' reply.
    ''' </summary>
    Private submittingAgencyORIValueField As SubmittingAgencyORI
    
    ''' <summary>
    ''' Completion delegate for the asynchronous pull, created lazily in the same way as the submit
    ''' delegate.
    ''' </summary>
    Private PullHeldCriminalComplaintDocumentResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for the asynchronous release, also created on first use.
    ''' </summary>
    Private ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether UseDefaultCredentials reflects a deliberate choice. While it is False, the
    ''' Url setter may turn default credentials off when the address moves from a local host to
    ''' another host; once it is True, the setting is left alone.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' The service address comes from the application settings entry, so the endpoint can
        ' change without code changes. The assignment goes through this class's overriding Url
        ' setter, not the base one.
        Me.Url = My.MySettings.Default.SAMPLCCXMLWSCLNT1_CriminalComplaintService_CriminalComplaintService_3_1
        ' Local means the host localhost on port 1024 or higher, as decided by
        ' IsLocalFileSystemWebService. For such an address the proxy sends the current user's
        ' default credentials.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' Assigning UseDefaultCredentials on the line above runs the overriding setter, which
            ' marks the choice as explicit. Resetting the flag here, after that assignment, keeps
            ' it an automatic choice that a later move to a remote address can undo. Swapping the
            ' two lines would leave the flag True.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For any other address the flag is set True without touching credentials, so the Url
            ' setter never changes UseDefaultCredentials for a proxy that started with a non-local
            ' address.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Named as a string in the SoapHeader attribute on the submit method, so it has to remain a
    ''' public read-write property under exactly this name.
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
    ''' Written after a pull call with the header taken from the reply. Since the header is declared
    ''' only as output, setting this property does not change what a request sends.
    ''' </summary>
    Public Property EFileIDValue() As EFileID
        Get
            Return Me.eFileIDValueField
        End Get
        Set
            Me.eFileIDValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Filled from the reply of a pull call, like EFileIDValue; assigning it has no effect on
    ''' outgoing requests.
    ''' </summary>
    Public Property SubmittingAgencyORIValue() As SubmittingAgencyORI
        Get
            Return Me.submittingAgencyORIValueField
        End Get
        Set
            Me.submittingAgencyORIValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Overloads so that every address change made through the proxy passes through
    ''' the credentials rule below; the getter just returns the base value.
    ''' </summary>
    Public Overloads Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Default credentials are switched off only when all three hold: the old address was
            ' local, nobody set UseDefaultCredentials explicitly, and the new address is not
            ' local. For example, moving from localhost on port 8080 to a remote host drops them,
            ' while moving from localhost port 8080 to localhost port 9000 keeps them.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Sets the base property directly, bypassing this class's setter, so
                ' useDefaultCredentialsSetExplicitly stays False.
                MyBase.UseDefaultCredentials = false
            End If
            ' The check above reads MyBase.Url before this assignment because it needs the old
            ' address. Assigning first would compare the new address with itself.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Overloads so that any assignment, True or False, is recorded as a deliberate
    ''' choice.
    ''' </summary>
    Public Overloads Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' From here on the Url setter leaves the credentials setting unchanged for this
            ' instance, except where the constructor clears the flag right after its own
            ' assignment.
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
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/SubmitComplaintTabCharge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function SubmitCriminalComplaintDocument(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal CriminalComplaintDocument As CriminalComplaintDocument) As <System.Xml.Serialization.XmlElementAttribute("MessageReceived", [Namespace]:="http://www.courts.state.mn.us/IS/02/")> Boolean
        ' Invoke serializes the document as a bare literal body element and adds the
        ' HoldResponseValue header. It posts the request with the SOAP action from the attribute
        ' and returns the deserialized reply parts. A SOAP fault or transport failure is raised as
        ' an exception instead of a return value.
        Dim results() As Object = Me.Invoke("SubmitCriminalComplaintDocument", New Object() {CriminalComplaintDocument})
        ' The reply has one part, the MessageReceived Boolean, which sits at index 0.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SubmitCriminalComplaintDocumentAsync(ByVal CriminalComplaintDocument As CriminalComplaintDocument)
        ' Passes Nothing as the user state, so handlers of the completed event receive Nothing as
        ' UserState and cannot tell this call apart from others started the same way.
        Me.SubmitCriminalComplaintDocumentAsync(CriminalComplaintDocument, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SubmitCriminalComplaintDocumentAsync(ByVal CriminalComplaintDocument As CriminalComplaintDocument, ByVal userState As Object)
        ' The delegate is built once per proxy and cached, instead of being created anew on every
        ' asynchronous call.
        If (Me.SubmitCriminalComplaintDocumentOperationCompleted Is Nothing) Then
            Me.SubmitCriminalComplaintDocumentOperationCompleted = AddressOf Me.OnSubmitCriminalComplaintDocumentOperationCompleted
        End If
        ' InvokeAsync returns at once. When the request finishes, the cached delegate is called
        ' through the synchronization context that was current when this method ran, so a UI
        ' caller gets the event on its own thread.
        Me.InvokeAsync("SubmitCriminalComplaintDocument", New Object() {CriminalComplaintDocument}, Me.SubmitCriminalComplaintDocumentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion object for an asynchronous submit and turns it into the
    ''' operation-specific event.
    ''' </summary>
    Private Sub OnSubmitCriminalComplaintDocumentOperationCompleted(ByVal arg As Object)
        ' SubmitCriminalComplaintDocumentCompletedEvent is the hidden delegate field Visual Basic
        ' declares for the event. Testing it for Nothing skips building event arguments when no
        ' handler is attached, and in that case the result is simply dropped.
        If (Not (Me.SubmitCriminalComplaintDocumentCompletedEvent) Is Nothing) Then
            ' The completion object is an InvokeCompletedEventArgs. It carries the raw result
            ' array, any error, the cancelled flag and the caller's user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are passed on, so errors and cancellations reach handlers through
            ' the same event as successful results.
            RaiseEvent SubmitCriminalComplaintDocumentCompleted(Me, New SubmitCriminalComplaintDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/PullHeldCriminalComplaintDocumentResponse", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("EFileIDValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SubmittingAgencyORIValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function PullHeldCriminalComplaintDocumentResponse(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal PullRequest As PullRequest) As <System.Xml.Serialization.XmlElementAttribute("PullReply", [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> PullReply
        ' Sends PullRequest as the bare body. Because the method declares two output headers,
        ' EFileIDValue and SubmittingAgencyORIValue hold the values from the reply headers once
        ' Invoke returns.
        Dim results() As Object = Me.Invoke("PullHeldCriminalComplaintDocumentResponse", New Object() {PullRequest})
        ' The first result is the PullReply element of the reply body.
        Return CType(results(0),PullReply)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PullHeldCriminalComplaintDocumentResponseAsync(ByVal PullRequest As PullRequest)
        ' Same as the two-argument form, with Nothing as the user state.
        Me.PullHeldCriminalComplaintDocumentResponseAsync(PullRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PullHeldCriminalComplaintDocumentResponseAsync(ByVal PullRequest As PullRequest, ByVal userState As Object)
        ' Same lazy caching of the completion delegate as for the asynchronous submit.
        If (Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted Is Nothing) Then
            Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted = AddressOf Me.OnPullHeldCriminalComplaintDocumentResponseOperationCompleted
        End If
        ' Completion is routed to OnPullHeldCriminalComplaintDocumentResponseOperationCompleted,
        ' which raises PullHeldCriminalComplaintDocumentResponseCompleted.
        Me.InvokeAsync("PullHeldCriminalComplaintDocumentResponse", New Object() {PullRequest}, Me.PullHeldCriminalComplaintDocumentResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnPullHeldCriminalComplaintDocumentResponseOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached to the pull event.
        If (Not (Me.PullHeldCriminalComplaintDocumentResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw result array, error, cancelled flag and user state in the
            ' pull-specific event arguments.
            RaiseEvent PullHeldCriminalComplaintDocumentResponseCompleted(Me, New PullHeldCriminalComplaintDocumentResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.courts.state.mn.us/IS/02/ReleaseHeldCriminalComplaintDocumentRespon"& _ 
        "se", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function ReleaseHeldCriminalComplaintDocumentResponse(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ByVal ReleaseRequest As ReleaseRequest) As <System.Xml.Serialization.XmlElementAttribute("ReleaseReply", [Namespace]:="http://www.courts.state.mn.us/CourtXML/3")> ReleaseReply
        ' Release declares no SOAP headers in either direction, so only the ReleaseRequest body is
        ' sent. The SOAP action in the attribute above is one string joined with an ampersand, and
        ' both pieces together must match what the service expects.
        Dim results() As Object = Me.Invoke("ReleaseHeldCriminalComplaintDocumentResponse", New Object() {ReleaseRequest})
        ' The first result is the ReleaseReply element of the reply body.
        Return CType(results(0),ReleaseReply)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ReleaseHeldCriminalComplaintDocumentResponseAsync(ByVal ReleaseRequest As ReleaseRequest)
        ' Same as the two-argument form, with Nothing as the user state.
        Me.ReleaseHeldCriminalComplaintDocumentResponseAsync(ReleaseRequest, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReleaseHeldCriminalComplaintDocumentResponseAsync(ByVal ReleaseRequest As ReleaseRequest, ByVal userState As Object)
        ' Same lazy caching of the completion delegate as the other two asynchronous operations.
        If (Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted Is Nothing) Then
            Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted = AddressOf Me.OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted
        End If
        ' Completion is routed to
        ' OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted.
        Me.InvokeAsync("ReleaseHeldCriminalComplaintDocumentResponse", New Object() {ReleaseRequest}, Me.ReleaseHeldCriminalComplaintDocumentResponseOperationCompleted, userState)
    End Sub
    
    Private Sub OnReleaseHeldCriminalComplaintDocumentResponseOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached to the release event.
        If (Not (Me.ReleaseHeldCriminalComplaintDocumentResponseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion values in the release-specific event arguments before raising
            ' the event.
            RaiseEvent ReleaseHeldCriminalComplaintDocumentResponseCompleted(Me, New ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Shadows only forwards to the base method, so calling it through a base-class reference
        ' has the same effect. The base cancels the pending asynchronous call that was started
        ' with this same user state, and that call's completed event then reports Cancelled as
        ' True.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether an address counts as local for the credentials rule: the host must be
    ''' localhost in any letter case, and the port must be 1024 or higher.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' A missing address is treated as not local, so the checks in the constructor and the Url
        ' setter can run before any address is set.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' The Uri constructor throws UriFormatException for a relative or malformed address, and
        ' that exception propagates to the constructor or Url setter that called this. Because the
        ' Url setter chains its checks with AndAlso, the new value is parsed only when the old
        ' address was local and credentials were not set explicitly.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3", IsNullable:=false)>  _
Public Class EFileID
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Inheriting SoapHeader lets this class travel in the envelope header, and the proxy fills
    ''' EFileIDValue with it from a pull reply. EFileIDType, by contrast, carries the same kind of
    ''' ID inside reply bodies.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' XmlAnyAttribute gathers every attribute on the header element that no other member maps, so
    ''' unexpected attributes are kept in this array rather than discarded.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    '''<remarks/>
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

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ReleaseReply
    
    ''' <summary>
    ''' Serialized as an element with schema type anyURI while held as a plain string; when it is
    ''' Nothing, the element is left out.
    ''' </summary>
    Private messageIDField As String
    
    ''' <summary>
    ''' A Boolean with no Specified companion is always written, as False when it was never set.
    ''' </summary>
    Private messageReleasedField As Boolean
    
    ''' <summary>
    ''' schemaVersion and messageProducedDateTime are XML attributes on the reply element rather
    ''' than child elements.
    ''' </summary>
    Private schemaVersionField As String
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing, so whether this attribute is present is tracked
    ''' in messageProducedDateTimeFieldSpecified.
    ''' </summary>
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' The serializer writes messageProducedDateTime only when this is True, and it sets this to
    ''' True when the attribute appears in incoming XML. When it is False, the date stays at its
    ''' default value.
    ''' </summary>
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageReleased() As Boolean
        Get
            Return Me.messageReleasedField
        End Get
        Set
            Me.messageReleasedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class ReleaseRequest
    
    ''' <summary>
    ''' Request body for the release operation; a Nothing MessageID leaves its element out.
    ''' </summary>
    Private messageIDField As String
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    ''' <summary>
    ''' Must be set True together with messageProducedDateTime, or the timestamp attribute is
    ''' omitted from the request.
    ''' </summary>
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentResponseAcceptedByCourt
    
    ''' <summary>
    ''' One of the three outcome shapes a CriminalComplaintDocumentResponse can hold in its Item
    ''' property.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    ''' <summary>
    ''' Serialized with schema type date, so only the calendar date is written and any time of day
    ''' is dropped. For example, a value at 14:30 on a given day is sent as that day alone.
    ''' </summary>
    Private caseFiledDateField As Date
    
    '''<remarks/>
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property CaseFiledDate() As Date
        Get
            Return Me.caseFiledDateField
        End Get
        Set
            Me.caseFiledDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CourtFileNumberType
    
    ''' <summary>
    ''' Holds the court file number as a single ID string; both AcceptedByCourt classes use it.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentResponseRejected
    
    ''' <summary>
    ''' Rejection outcome with two free-text members; either may be Nothing, and its element is then
    ''' left out.
    ''' </summary>
    Private reasonTextField As String
    
    Private commentTextField As String
    
    '''<remarks/>
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CommentText() As String
        Get
            Return Me.commentTextField
        End Get
        Set
            Me.commentTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentResponsePendingCourtReview
    
    ''' <summary>
    ''' Pending-review outcome carrying only a reason text.
    ''' </summary>
    Private reasonTextField As String
    
    '''<remarks/>
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class CriminalComplaintDocumentResponse
    
    ''' <summary>
    ''' These are body types rather than header classes. EFileIDType and SubmittingAgencyORIType
    ''' each carry a single ID string.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    ''' <summary>
    ''' Serialized without a wrapper element, so each array entry becomes its own OtherAgencyNumber
    ''' element, and a Nothing array writes none.
    ''' </summary>
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' Holds one outcome object. The serializer picks the element name AcceptedByCourt,
    ''' PendingCourtReview or Rejected from the runtime type, and on reading, the element name
    ''' chooses the type. Assigning an object of any other type makes serialization throw
    ''' InvalidOperationException.
    ''' </summary>
    Private itemField As Object
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber")>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            Me.otherAgencyNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AcceptedByCourt", GetType(CriminalComplaintDocumentResponseAcceptedByCourt)),  _
     System.Xml.Serialization.XmlElementAttribute("PendingCourtReview", GetType(CriminalComplaintDocumentResponsePendingCourtReview)),  _
     System.Xml.Serialization.XmlElementAttribute("Rejected", GetType(CriminalComplaintDocumentResponseRejected))>  _
    Public Property Item() As Object
        Get
            ' Callers use TypeOf checks on this value to see which outcome arrived; Nothing means
            ' no outcome element was present.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            ' As in ReleaseReply, this flag decides whether messageProducedDateTime is written and
            ' records whether it was read.
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class EFileIDType
    
    ''' <summary>
    ''' Plain body element with one ID string; unlike EFileID, it is not a SOAP header and keeps no
    ''' catch-all attributes.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class SubmittingAgencyORIType
    
    ''' <summary>
    ''' Plain body element holding the agency identifier as one ID string.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class OtherAgencyNumberType
    
    ''' <summary>
    ''' Each entry pairs an ID with two texts describing its kind; all three are optional strings
    ''' and are omitted when Nothing.
    ''' </summary>
    Private idField As String
    
    Private iDTypeTextField As String
    
    Private iDTypeCodeTextField As String
    
    '''<remarks/>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IDTypeText() As String
        Get
            Return Me.iDTypeTextField
        End Get
        Set
            Me.iDTypeTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IDTypeCodeText() As String
        Get
            Return Me.iDTypeCodeTextField
        End Get
        Set
            Me.iDTypeCodeTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class TabChargeDocumentResponseAcceptedByCourt
    
    ''' <summary>
    ''' Same members as CriminalComplaintDocumentResponseAcceptedByCourt, but a separate type, so an
    ''' object of one is not accepted in the other response's Item.
    ''' </summary>
    Private courtFileNumberField As CourtFileNumberType
    
    ''' <summary>
    ''' Also written with schema type date, so any time of day is dropped on serialization.
    ''' </summary>
    Private caseFiledDateField As Date
    
    '''<remarks/>
    Public Property CourtFileNumber() As CourtFileNumberType
        Get
            Return Me.courtFileNumberField
        End Get
        Set
            Me.courtFileNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property CaseFiledDate() As Date
        Get
            Return Me.caseFiledDateField
        End Get
        Set
            Me.caseFiledDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class TabChargeDocumentResponseRejected
    
    ''' <summary>
    ''' Rejection outcome for TabChargeDocumentResponse, with the same two optional texts as the
    ''' complaint version.
    ''' </summary>
    Private reasonTextField As String
    
    Private commentTextField As String
    
    '''<remarks/>
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CommentText() As String
        Get
            Return Me.commentTextField
        End Get
        Set
            Me.commentTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class TabChargeDocumentResponsePendingCourtReview
    
    ''' <summary>
    ''' Pending-review outcome for TabChargeDocumentResponse.
    ''' </summary>
    Private reasonTextField As String
    
    '''<remarks/>
    Public Property ReasonText() As String
        Get
            Return Me.reasonTextField
        End Get
        Set
            Me.reasonTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.courts.state.mn.us/CourtXML/3")>  _
Public Class TabChargeDocumentResponse
    
    ''' <summary>
    ''' Mirrors CriminalComplaintDocumentResponse member for member; only the outcome types allowed
    ''' in Item differ.
    ''' </summary>
    Private eFileIDField As EFileIDType
    
    Private submittingAgencyORIField As SubmittingAgencyORIType
    
    Private otherAgencyNumberField() As OtherAgencyNumberType
    
    ''' <summary>
    ''' Uses the same three element names as the complaint response but maps them to the TabCharge
    ''' outcome classes, so the class being deserialized decides which types come back.
    ''' </summary>
    Private itemField As Object
    
    Private schemaVersionField As String
    
    Private messageProducedDateTimeField As Date
    
    Private messageProducedDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property EFileID() As EFileIDType
        Get
            Return Me.eFileIDField
        End Get
        Set
            Me.eFileIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmittingAgencyORI() As SubmittingAgencyORIType
        Get
            Return Me.submittingAgencyORIField
        End Get
        Set
            Me.submittingAgencyORIField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OtherAgencyNumber")>  _
    Public Property OtherAgencyNumber() As OtherAgencyNumberType()
        Get
            Return Me.otherAgencyNumberField
        End Get
        Set
            Me.otherAgencyNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AcceptedByCourt", GetType(TabChargeDocumentResponseAcceptedByCourt)),  _
     System.Xml.Serialization.XmlElementAttribute("PendingCourtReview", GetType(TabChargeDocumentResponsePendingCourtReview)),  _
     System.Xml.Serialization.XmlElementAttribute("Rejected", GetType(TabChargeDocumentResponseRejected))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property schemaVersion() As String
        Get
            Return Me.schemaVersionField
        End Get
        Set
            Me.schemaVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property messageProducedDateTime() As Date
        Get
            Return Me.messageProducedDateTimeField
        End Get
        Set
            Me.messageProducedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property messageProducedDateTimeSpecified() As Boolean
        Get
            ' Controls whether messageProducedDateTime is written, in the same way as in the other
            ' message classes.
            Return Me.messageProducedDateTimeFieldSpecified
        End Get
        Set
            Me.messageProducedDateTimeFieldSpecified = value
        End Set
    End Property
End Class
