' Stand-in for the court's CriminalComplaintService_3_1 SOAP 1.1 endpoint, which can't be had
' here. It listens with HttpListener and does the court's side of the three operations that the
' proxies call, on the XML itself: it takes a complaint, holds a response under the
' RetrievalCode of a HoldResponse header, hands the oldest held response out on a pull, and stops
' holding it on a release. Anything else is answered with a SOAP fault.

''' <summary>Starts the stand-in on the prefix given as the first argument.</summary>
Public Module Program
    Public Sub Main(args As String())
        Dim prefix = If(args.Length > 0, args(0), "http://localhost:8080/")
        Using court As New CourtServer(prefix)
            court.Start()
            Console.WriteLine("Court-service stand-in listening on " & prefix)
            Thread.Sleep(Timeout.Infinite)
        End Using
    End Sub
End Module

Public Class CourtServer
    Implements IDisposable

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Court As XNamespace = "http://www.courts.state.mn.us/CourtXML/3"
    Private Const Actions As String = "http://www.courts.state.mn.us/IS/02/"

    Private ReadOnly listener As New HttpListener()

    ''' <summary>Responses held for a pull, oldest first.</summary>
    Private ReadOnly held As New List(Of HeldResponse)()

    Private Class HeldResponse
        Public RetrievalCode As String
        Public MessageID As String
        Public PulledCount As Integer
        Public Response As XElement
    End Class

    ''' <summary>A request that the court can't take, answered with a soap:Client fault.</summary>
    Private Class ClientFault
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Sub New(prefix As String)
        listener.Prefixes.Add(prefix)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Thread(AddressOf Listen) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

    Private Sub Listen()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch When Not listener.IsListening
                Return
            End Try
            Answer(context)
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim reply As XElement
        context.Response.StatusCode = 200
        Try
            reply = Handle(context.Request.Headers("SOAPAction"), XDocument.Load(context.Request.InputStream))
        Catch ex As Exception When TypeOf ex Is ClientFault OrElse TypeOf ex Is XmlException
            reply = Fault("Client", ex.Message)
            context.Response.StatusCode = 500
        Catch ex As Exception
            reply = Fault("Server", ex.Message)
            context.Response.StatusCode = 500
        End Try
        Dim bytes = Text.Encoding.UTF8.GetBytes(reply.ToString(SaveOptions.DisableFormatting))
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Function Handle(soapAction As String, request As XDocument) As XElement
        Dim header = request.Root.Element(Soap + "Header")
        Dim body = request.Root.Element(Soap + "Body")?.Elements().FirstOrDefault()
        Select Case If(soapAction, "").Trim(""""c)
            Case Actions & "SubmitComplaintTabCharge"
                Return Submit(Content(body, "CriminalComplaintDocument"), header)
            Case Actions & "PullHeldCriminalComplaintDocumentResponse"
                Return Pull(Content(body, "PullRequest"))
            Case Actions & "ReleaseHeldCriminalComplaintDocumentResponse"
                Return Release(Content(body, "ReleaseRequest"))
            Case Else
                Throw New ClientFault("No operation has the SOAPAction '" & soapAction & "'.")
        End Select
    End Function

    ''' <summary>The body's element, where it is the one that the operation takes.</summary>
    Private Shared Function Content(body As XElement, name As String) As XElement
        If body Is Nothing OrElse body.Name <> Court + name Then
            Throw New ClientFault("The body holds no " & name & " in " & Court.NamespaceName & ".")
        End If
        Return body
    End Function

    Private Function Submit(document As XElement, header As XElement) As XElement
        Dim eFileID = CStr(document.Element(Court + "EFileID")?.Element(Court + "ID"))
        If String.IsNullOrEmpty(eFileID) Then
            Throw New ClientFault("The complaint has no EFileID: EFileID/ID is missing.")
        End If
        Dim agency = CStr(document.Element(Court + "SubmittingAgencyORI")?.Element(Court + "ID"))
        Dim charges = document.Elements(Court + "Charge").Count()
        Dim name = DefendantName(document.Element(Court + "Defendant"))
        Console.WriteLine("Complaint received: EFileID {0}, SubmittingAgencyORI {1}{2}, {3} charge(s)",
                          eFileID, agency, If(name Is Nothing, "", ", defendant " & name), charges)

        Dim code = CStr(header?.Element(Court + "HoldResponse")?.Element(Court + "RetrievalCode"))
        If Not String.IsNullOrEmpty(code) Then
            Dim response As New XElement(Court + "CriminalComplaintDocumentResponse",
                IdElement("EFileID", eFileID),
                IdElement("SubmittingAgencyORI", agency),
                New XElement(Court + "PendingCourtReview",
                    New XElement(Court + "ReasonText", charges & " charge(s) received, pending court review.")))
            SyncLock held
                held.Add(New HeldResponse With {.RetrievalCode = code, .MessageID = "urn:uuid:" & Guid.NewGuid().ToString(), .Response = response})
            End SyncLock
        End If
        Return Envelope(New XElement(XNamespace.Get(Actions) + "MessageReceived", True))
    End Function

    ''' <summary>The person's full name, else the given, middle and surnames, else the business name.</summary>
    Private Shared Function DefendantName(defendant As XElement) As String
        Dim partyName = defendant?.Element(Court + "PartyName")
        If partyName Is Nothing Then Return Nothing
        Dim person = partyName.Element(Court + "PersonName")
        If person Is Nothing Then Return CStr(partyName.Element(Court + "BusinessName"))
        Dim full = CStr(person.Element(Court + "PersonFullName"))
        If Not String.IsNullOrEmpty(full) Then Return full
        Return String.Join(" ", From part In {"PersonGivenName", "PersonMiddleName", "PersonSurName"}
                                Let value = CStr(person.Element(Court + part))
                                Where Not String.IsNullOrEmpty(value)
                                Select value)
    End Function

    Private Function Pull(request As XElement) As XElement
        Dim code = CStr(request.Element(Court + "RetrievalCode"))
        Dim reply As New XElement(Court + "PullReply", New XElement(Court + "RetrievalCode", code))
        SyncLock held
            Dim messages = held.Where(Function(message) message.RetrievalCode = code).ToList()
            reply.Add(New XElement(Court + "RemainingMessagesCount", Math.Max(0, messages.Count - 1)))
            If messages.Count = 0 Then Return Envelope(reply)
            Dim oldest = messages(0)
            oldest.PulledCount += 1
            reply.Add(New XElement(Court + "MessageID", oldest.MessageID),
                      New XElement(Court + "MessagePulledCount", oldest.PulledCount),
                      oldest.Response)
            Return Envelope(reply, oldest.Response.Element(Court + "EFileID"), oldest.Response.Element(Court + "SubmittingAgencyORI"))
        End SyncLock
    End Function

    Private Function Release(request As XElement) As XElement
        Dim messageID = CStr(request.Element(Court + "MessageID"))
        Dim released As Boolean
        SyncLock held
            released = held.RemoveAll(Function(message) message.MessageID = messageID) > 0
        End SyncLock
        Return Envelope(New XElement(Court + "ReleaseReply",
            New XElement(Court + "MessageID", messageID),
            New XElement(Court + "MessageReleased", released)))
    End Function

    Private Shared Function IdElement(name As String, id As String) As XElement
        Return New XElement(Court + name, New XElement(Court + "ID", id))
    End Function

    ''' <summary>
    ''' A SOAP 1.1 fault. Every fault here comes from the body, so it carries a detail element;
    ''' one without it would tell of a fault in a header.
    ''' </summary>
    Private Shared Function Fault(code As String, message As String) As XElement
        Return Envelope(New XElement(Soap + "Fault",
            New XElement("faultcode", "soap:" & code),
            New XElement("faultstring", message),
            New XElement("detail")))
    End Function

    Private Shared Function Envelope(body As XElement, ParamArray headers As XElement()) As XElement
        Return New XElement(Soap + "Envelope",
            New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
            If(headers.Length = 0, Nothing, New XElement(Soap + "Header", headers)),
            New XElement(Soap + "Body", body))
    End Function
End Class
