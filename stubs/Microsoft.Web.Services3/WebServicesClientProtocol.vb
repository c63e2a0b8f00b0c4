' Stand-in for WSE 3.0 (Microsoft.Web.Services3), which no package registry serves here.
' CriminalComplaintService_3_1Wse inherits WebServicesClientProtocol. Every member it calls
' (Url, UseDefaultCredentials, Invoke, InvokeAsync, CancelAsync) comes from
' SoapHttpClientProtocol, which does the real SOAP work, so this class adds nothing.
' WSE's own message processing (WS-Security and the like) is not stood in for.
Namespace Microsoft.Web.Services3

    Public Class WebServicesClientProtocol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    End Class
End Namespace
