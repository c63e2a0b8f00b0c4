' Carries the outcome of three asynchronous web-service calls (submitting a criminal complaint,
' pulling a held response and releasing a held response) to event handlers. Each completion class
' keeps the result array given to its Friend constructor. The error, cancellation flag and caller
' state go to the base AsyncCompletedEventArgs. Its Result property first rethrows a stored error
' or cancellation, then casts element zero to that call's return type. The three delegates are the
' handler signatures that receive these objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitCriminalComplaintCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the unpacked return values; only element zero is read, so it must be non-empty
    ''' whenever the call succeeded.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build one, passing the results together with the
    ''' completion status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws if the call failed or was cancelled, so the array is never read after an
            ' incomplete call.
            Me.RaiseExceptionIfNecessary
            ' Unboxes the first return value; under VB conversion rules a Nothing element becomes
            ' False rather than throwing.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Class PullHeldResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the complaint class, with element zero expected to hold a PullReply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PullReply
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element comes back as Nothing, so callers should check the reply before
            ' using it.
            Return CType(Me.results(0),PullReply)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReleaseHeldResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ReleaseReply
        Get
            ' Same guard as the other Result properties: error or cancellation surfaces here, not
            ' in the event itself.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReleaseReply)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for the pull completion; sender is whatever object raises the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub PullHeldResponseCompletedEventHandler(ByVal sender As Object, ByVal e As PullHeldResponseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReleaseHeldResponseCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseHeldResponseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SubmitCriminalComplaintCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitCriminalComplaintCompletedEventArgs)
