' Carries the results of three asynchronous web-service operations (submitting a criminal
' complaint, and pulling or releasing a held response) to completion event handlers. Each
' completion class keeps the raw results array passed to its Friend constructor, so only code in
' the same assembly can create one. Each class exposes the first element of that array as a typed
' Result. Each delegate is the handler signature pairing a sender with the matching completion
' class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports Microsoft.Web.Services3

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SubmitCriminalComplaintCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitCriminalComplaintCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SubmitCriminalComplaintCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception, cancelled flag and userState are passed to AsyncCompletedEventArgs, which
    ''' exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws if the call failed or was cancelled, so a handler should check Error and
            ' Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' If the first element is Nothing, CType returns False rather than throwing; an empty
            ' results array throws IndexOutOfRangeException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class PullHeldResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PullReply
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing first element comes back as Nothing; an element of any other type throws
            ' InvalidCastException.
            Return CType(Me.results(0),PullReply)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ReleaseHeldResponseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ReleaseReply
        Get
            ' Same guard-then-cast pattern as the other completion classes, yielding a
            ' ReleaseReply.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReleaseReply)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub PullHeldResponseCompletedEventHandler(ByVal sender As Object, ByVal e As PullHeldResponseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub ReleaseHeldResponseCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseHeldResponseCompletedEventArgs)
