Option Strict On
Option Explicit On


Namespace My
    
    '''<summary>
    ''' The library's settings. The endpoint below can be overridden in the host program's
    ''' .config, section applicationSettings/RalreVik.cynotec.My.MySettings.
    '''</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8080/")>  _
        Public ReadOnly Property RalreVik_cynotec_RalreVik_Service() As String
            Get
                Return CType(Me("RalreVik_cynotec_RalreVik_Service"),String)
            End Get
        End Property
    End Class
End Namespace
