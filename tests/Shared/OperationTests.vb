''' <summary>
''' Jobs 1 to 4 and 6, on every proxy class, against the court-service stand-in started in-process
''' on a free localhost port. Each proxy is used late-bound, so the one source serves every proxy
''' class of both parts.
''' </summary>
Public Class OperationTests

    Private Const Agency As String = "MN0270000"

    <Theory, MemberData(NameOf(ProxyClasses.All), MemberType:=GetType(ProxyClasses))>
    Public Sub SubmitPullAndReleaseAHeldResponse(proxyClass As Type)
        Dim proxy As Object = Activator.CreateInstance(proxyClass)
        ' The Using block disposes the server object StartCourt returned once these calls finish,
        ' whether or not an assertion fails.
        Using StartCourt(proxy)
            ' The hold code is set on the proxy before submitting, and the pull below asks for the
            ' same code, HOLD-1, to fetch the held response.
            proxy.HoldResponseValue = New HoldResponse With {.RetrievalCode = "HOLD-1"}
            Assert.True(proxy.SubmitCriminalComplaintDocument(Complaint("EF-100")))

            ' One pull is expected to return the only held message: one pulled, none remaining,
            ' and an absolute-URI MessageID that the release step reuses.
            Dim reply As PullReply = proxy.PullHeldCriminalComplaintDocumentResponse(New PullRequest With {.RetrievalCode = "HOLD-1"})
            Assert.True(Uri.IsWellFormedUriString(reply.MessageID, UriKind.Absolute))
            Assert.Equal(0, reply.RemainingMessagesCount)
            Assert.Equal(1, reply.MessagePulledCount)
            Dim response = Assert.IsType(Of CriminalComplaintDocumentResponse)(reply.Item)
            Assert.Equal("EF-100", response.EFileID.ID)
            ' The complaint built below carries two charges, which matches the expected "2 charge"
            ' prefix of the pending-review reason.
            Assert.StartsWith("2 charge", Assert.IsType(Of CriminalComplaintDocumentResponsePendingCourtReview)(response.Item).ReasonText)
            ' After the pull, the proxy's EFileIDValue and SubmittingAgencyORIValue must echo the
            ' IDs that were submitted.
            Assert.Equal("EF-100", proxy.EFileIDValue.ID)
            Assert.Equal(Agency, proxy.SubmittingAgencyORIValue.ID)

            Dim release As New ReleaseRequest With {.MessageID = reply.MessageID}
            ' The same MessageID is released twice. Only the first call reports MessageReleased,
            ' so a second release of one message is expected to fail quietly.
            Assert.True(proxy.ReleaseHeldCriminalComplaintDocumentResponse(release).MessageReleased)
            Assert.False(proxy.ReleaseHeldCriminalComplaintDocumentResponse(release).MessageReleased)
        End Using
    End Sub

    <Theory, MemberData(NameOf(ProxyClasses.All), MemberType:=GetType(ProxyClasses))>
    Public Sub AsyncCallsRaiseTheirCompletedEventsAndCancelAsyncCancels(proxyClass As Type)
        Dim proxy As Object = Activator.CreateInstance(proxyClass)
        Using StartCourt(proxy)
            proxy.HoldResponseValue = New HoldResponse With {.RetrievalCode = "HOLD-2"}
            ' Each async call gets its own userState, and CallAsync checks that it comes back.
            ' Result is read late-bound from the returned event args.
            Assert.True(CallAsync(proxy, "SubmitCriminalComplaintDocument", Complaint("EF-200"), "submit").Result)
            Dim reply As PullReply = CallAsync(proxy, "PullHeldCriminalComplaintDocumentResponse", New PullRequest With {.RetrievalCode = "HOLD-2"}, "pull").Result
            Assert.Equal("EF-200", reply.Item.EFileID.ID)
            Assert.True(CallAsync(proxy, "ReleaseHeldCriminalComplaintDocumentResponse", New ReleaseRequest With {.MessageID = reply.MessageID}, "release").Result.MessageReleased)
        End Using

        ' Port 0 lets the system pick a free port. The listener is started but never accepts or
        ' answers, so the submit below stays pending long enough for CancelAsync to act on it.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Try
            proxy.Url = "http://localhost:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port & "/CriminalComplaintService_3_1.asmx"
            ' CancelAsync is passed the same userState, "cancel", that started the call, because
            ' that is how it picks the pending call. It runs right after the call starts, and the
            ' Completed args must then report Cancelled.
            Dim cancelled = CallAsync(proxy, "SubmitCriminalComplaintDocument", Complaint("EF-201"), "cancel", Sub() proxy.CancelAsync("cancel"))
            Assert.True(cancelled.Cancelled)
        Finally
            ' Stopping in Finally releases the port even when the cancel assertion fails.
            silent.Stop()
        End Try
    End Sub

    <Theory, MemberData(NameOf(ProxyClasses.All), MemberType:=GetType(ProxyClasses))>
    Public Sub AFaultFromTheServerReachesTheCaller(proxyClass As Type)
        Dim proxy As Object = Activator.CreateInstance(proxyClass)
        Using StartCourt(proxy)
            ' Complaint(Nothing) leaves EFileID unset. The synchronous call must throw a
            ' client-fault SoapException that names EFileID, and the async call must hand the same
            ' kind of exception back in Error instead of throwing.
            Dim fault = Assert.Throws(Of Web.Services.Protocols.SoapException)(Sub() proxy.SubmitCriminalComplaintDocument(Complaint(Nothing)))
            Assert.Equal(Web.Services.Protocols.SoapException.ClientFaultCode, fault.Code)
            Assert.Contains("EFileID", fault.Message)
            Assert.IsType(Of Web.Services.Protocols.SoapException)(CallAsync(proxy, "SubmitCriminalComplaintDocument", Complaint(Nothing), "fault").Error)
        End Using
    End Sub

    ''' <summary>Starts the stand-in on a free localhost port and points the proxy at it.</summary>
    Private Shared Function StartCourt(proxy As Object) As IDisposable
        ' Binding to port 0 and reading the assigned port finds a free port. The probe is stopped
        ' first so the server can bind to that port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim court As New CourtService.CourtServer("http://localhost:" & port & "/")
        court.Start()
        proxy.Url = "http://localhost:" & port & "/CriminalComplaintService_3_1.asmx"
        Return court
    End Function

    ''' <summary>
    ''' Starts operation's *Async call with userState, runs andThen, and returns the arguments of
    ''' the operation's Completed event, checking that they carry userState.
    ''' </summary>
    Private Shared Function CallAsync(proxy As Object, operation As String, request As Object, userState As Object, Optional andThen As Action = Nothing) As Object
        Dim completion As New Completion()
        ' For example, "SubmitCriminalComplaintDocument" gives the event
        ' "SubmitCriminalComplaintDocumentCompleted" and the method
        ' "SubmitCriminalComplaintDocumentAsync".
        Dim completed = proxy.GetType().GetEvent(operation & "Completed")
        ' The second parameter of the handler's Invoke gives the concrete event-args type.
        ' OnCompleted is closed over that type so the delegate matches the event's handler
        ' signature exactly.
        Dim argsType = completed.EventHandlerType.GetMethod("Invoke").GetParameters()(1).ParameterType
        Dim handler = [Delegate].CreateDelegate(completed.EventHandlerType, completion, GetType(Completion).GetMethod(NameOf(completion.OnCompleted)).MakeGenericMethod(argsType))
        completed.AddEventHandler(proxy, handler)
        CallByName(proxy, operation & "Async", CallType.Method, request, userState)
        ' andThen runs after the call has started but may run before it completes, which the
        ' cancel test relies on.
        andThen?.Invoke()
        ' The wait is capped at 20 seconds, so a Completed event that is never raised fails the
        ' test instead of hanging it.
        Assert.True(completion.Done.Wait(TimeSpan.FromSeconds(20)), operation & "Completed was not raised.")
        ' Removing the handler keeps later calls on the same proxy from writing into this
        ' Completion.
        completed.RemoveEventHandler(proxy, handler)
        Assert.Same(userState, completion.Args.UserState)
        Return completion.Args
    End Function

    Private Class Completion
        ''' <summary>
        ''' The handler sets this once, and CallAsync waits on it before reading Args.
        ''' </summary>
        Public ReadOnly Done As New Threading.ManualResetEventSlim()
        Public Args As ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The constraint lets one method stand for every operation's Completed handler while Args
        ''' keeps the base type.
        ''' </summary>
        Public Sub OnCompleted(Of TArgs As ComponentModel.AsyncCompletedEventArgs)(sender As Object, e As TArgs)
            Args = e
            Done.Set()
        End Sub
    End Class

    ''' <summary>
    ''' A complaint with a defendant whose name and driver's licence ID come from 001's classes,
    ''' and two charges whose sequence ID and statute come from 002's.
    ''' </summary>
    Private Shared Function Complaint(eFileID As String) As CriminalComplaintDocument
        ' A Nothing argument leaves EFileID unset, which the fault test uses.
        Return New CriminalComplaintDocument With {
            .EFileID = If(eFileID Is Nothing, Nothing, New EFileIDType With {.ID = eFileID}),
            .SubmittingAgencyORI = New SubmittingAgencyORIType With {.ID = Agency},
            .Defendant = New DefendantType With {
                .PartyName = New PartyNameType With {.Item = New PersonNameType With {.PersonGivenName = "Dana", .PersonSurName = "Reyes"}},
                .PersonAssignedIDDetails = New DefendantTypePersonAssignedIDDetails With {
                    .PersonDriverLicenseID = {New DefendantTypePersonAssignedIDDetailsPersonDriverLicenseID With {.ID = "R123456789012", .IDJurisdictionCode = "MN"}}}},
            .Charge = {Charge("1", "169.14.2"), Charge("2", "169A.20.1")}}
    End Function

    ''' <summary>
    ''' Each charge gets only a sequence ID and a statute ID, nested as the charge types require.
    ''' </summary>
    Private Shared Function Charge(sequence As String, statute As String) As ChargeInType
        Return New ChargeInType With {
            .ChargeSequenceID = New ChargeSequenceIDType With {.ID = sequence},
            .ChargeStatuteOrdinanceRule = New ChargeStatuteOrdinanceRuleInType With {
                .Item = New StatuteInType With {.StatuteID = New StatuteIDType With {.ID = statute}}}}
    End Function
End Class
