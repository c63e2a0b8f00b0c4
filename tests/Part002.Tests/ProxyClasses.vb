''' <summary>The proxy classes of part 002, for the shared tests.</summary>
Public Module ProxyClasses
    Public ReadOnly Property All As Object()() = {
        New Object() {GetType(CriminalComplaintService_3_1)}}
End Module
