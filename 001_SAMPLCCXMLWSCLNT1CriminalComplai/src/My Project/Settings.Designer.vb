Namespace My

    ''' <summary>
    ''' The project's settings. 002's project compiles this file too, through a link.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8080/CriminalComplaintService_3_1.asmx")>
        Public ReadOnly Property SAMPLCCXMLWSCLNT1_CriminalComplaintService_CriminalComplaintService_3_1() As String
            Get
                Return CType(Me("SAMPLCCXMLWSCLNT1_CriminalComplaintService_CriminalComplaintService_3_1"), String)
            End Get
        End Property
    End Class
End Namespace
