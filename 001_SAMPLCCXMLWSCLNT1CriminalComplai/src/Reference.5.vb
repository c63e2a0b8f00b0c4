' Defines the callback delegates and completion-argument classes for three asynchronous operations
' (submitting a criminal complaint document, and pulling and releasing a held one), along with two
' enums mapped to XML text. Each operation's completion data travels as an object array wrapped in
' its matching EventArgs class, which is then handed to the matching delegate. The Result property
' of each class returns element 0 of that array, cast to the operation's reply type: Boolean,
' PullReply or ReleaseReply. Reading Result first rethrows any stored error or cancellation, so
' callers should check Error or Cancelled, or be ready to catch.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub SubmitCriminalComplaintDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitCriminalComplaintDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitCriminalComplaintDocumentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the operation's return values; only element 0 is ever read, by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build it; exception, cancelled and userState go to
    ''' the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws InvalidOperationException if the call was cancelled, or
            ' TargetInvocationException wrapping Error if it failed, so a failed call never
            ' reaches the cast below.
            Me.RaiseExceptionIfNecessary
            ' A True reply arrives as a boxed Boolean in element 0 and comes back unboxed here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub PullHeldCriminalComplaintDocumentResponseCompletedEventHandler(ByVal sender As Object, ByVal e As PullHeldCriminalComplaintDocumentResponseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PullHeldCriminalComplaintDocumentResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PullReply
        Get
            Me.RaiseExceptionIfNecessary
            ' Same guard-then-cast pattern as SubmitCriminalComplaintDocumentCompletedEventArgs,
            ' but element 0 is cast to PullReply.
            Return CType(Me.results(0),PullReply)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub ReleaseHeldCriminalComplaintDocumentResponseCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReleaseHeldCriminalComplaintDocumentResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ReleaseReply
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is cast to ReleaseReply after the same error and cancellation check.
            Return CType(Me.results(0),ReleaseReply)
        End Get
    End Property
End Class

''' <summary>
''' Has a single member, so Pounds is the only unit this type can serialize.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433")>  _
Public Enum WeightMeasurementUnitTextType
    
    Pounds
End Enum

<System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.courts.state.mn.us/CourtXML/3"),  _
 System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433")>  _
Public Enum CriminalComplaintDocumentFilingComplaintTypeText
    
    ''' <summary>
    ''' XmlEnumAttribute is needed because the XML text contains hyphens and spaces that cannot
    ''' appear in a member name; ComplaintSummons reads and writes as "Complaint--Summons".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Summons")>  _
    ComplaintSummons
    
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Warrant")>  _
    ComplaintWarrant
    
    <System.Xml.Serialization.XmlEnumAttribute("Complaint--Order For Detention")>  _
    ComplaintOrderForDetention
    
    ''' <summary>
    ''' Without XmlEnumAttribute the member name itself, "Extradition", is the XML text.
    ''' </summary>
    Extradition
End Enum
