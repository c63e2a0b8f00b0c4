''' <summary>
''' Submits the complaint in the XML file named by the first argument with its response held
''' under the retrieval code given as the second, then pulls the held response, prints it with
''' the reply's headers, and releases it. The endpoint is the part's setting. 002's example
''' compiles this file too; 001's, built with WSE defined, calls the WSE proxy.
''' </summary>
Public Module Program
    Public Sub Main(args As String())
        Dim document As CriminalComplaintDocument
        Using file = IO.File.OpenRead(args(0))
            document = New XmlSerializer(GetType(CriminalComplaintDocument), "http://www.courts.state.mn.us/CourtXML/3").Deserialize(file)
        End Using
#If WSE Then
        Dim service As New CriminalComplaintService_3_1Wse()
#Else
        Dim service As New CriminalComplaintService_3_1()
#End If
        service.HoldResponseValue = New HoldResponse With {.RetrievalCode = args(1)}
        Console.WriteLine("MessageReceived: " & service.SubmitCriminalComplaintDocument(document))

        Dim reply = service.PullHeldCriminalComplaintDocumentResponse(New PullRequest With {.RetrievalCode = args(1)})
        Console.WriteLine("MessageID: " & reply.MessageID)
        Console.WriteLine("RemainingMessagesCount: " & reply.RemainingMessagesCount)
        Console.WriteLine("MessagePulledCount: " & reply.MessagePulledCount)
        Dim outcome = TryCast(reply.Item, CriminalComplaintDocumentResponse)?.Item
        Console.WriteLine("Response held: " & If(If(outcome, reply.Item)?.GetType().Name, "none"))
        Console.WriteLine("ReasonText: " & If(TryCast(outcome, CriminalComplaintDocumentResponsePendingCourtReview)?.ReasonText,
                                              TryCast(outcome, CriminalComplaintDocumentResponseRejected)?.ReasonText))
        Console.WriteLine("EFileID (header): " & service.EFileIDValue?.ID)
        Console.WriteLine("SubmittingAgencyORI (header): " & service.SubmittingAgencyORIValue?.ID)

        Dim released = service.ReleaseHeldCriminalComplaintDocumentResponse(New ReleaseRequest With {.MessageID = reply.MessageID})
        Console.WriteLine("MessageReleased: " & released.MessageReleased)
    End Sub
End Module
