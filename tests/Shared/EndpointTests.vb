''' <summary>
''' Job 5: the endpoint comes from My.Settings, and the Url and UseDefaultCredentials setters
''' keep the default-credentials rule for local endpoints. Each proxy is used late-bound, so the
''' one source serves every proxy class of both parts.
''' </summary>
Public Class EndpointTests

    Private Const RemoteUrl As String = "http://court.example.org/CriminalComplaintService_3_1.asmx"

    <Theory, MemberData(NameOf(ProxyClasses.All), MemberType:=GetType(ProxyClasses))>
    Public Sub UrlComesFromTheSettingAndKeepsTheDefaultCredentialsRule(proxyClass As Type)
        Dim proxy As Object = Activator.CreateInstance(proxyClass)
        Assert.Equal("http://localhost:8080/CriminalComplaintService_3_1.asmx", proxy.Url)
        Assert.True(proxy.UseDefaultCredentials)
        proxy.Url = RemoteUrl
        Assert.False(proxy.UseDefaultCredentials)

        Dim chosen As Object = Activator.CreateInstance(proxyClass)
        chosen.UseDefaultCredentials = True
        chosen.Url = RemoteUrl
        Assert.True(chosen.UseDefaultCredentials)

        Dim local As Object = Activator.CreateInstance(proxyClass)
        Assert.Throws(Of UriFormatException)(Sub() local.Url = "no address")
    End Sub
End Class
