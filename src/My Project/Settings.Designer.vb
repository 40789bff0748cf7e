Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8089/connector/ws/connectorService")>  _
        Public ReadOnly Property WinnerToQnbEfinans_tr_com_efinans_connector_connectorService() As String
            Get
                Return CType(Me("WinnerToQnbEfinans_tr_com_efinans_connector_connectorService"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8089/earsiv/ws/EarsivWebService")>  _
        Public ReadOnly Property WinnerToQnbEfinans_tr_com_efinans_earsivconnector_EarsivWebService() As String
            Get
                Return CType(Me("WinnerToQnbEfinans_tr_com_efinans_earsivconnector_EarsivWebService"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8089/connector/ws/userService")>  _
        Public ReadOnly Property WinnerToQnbEfinans_tr_com_efinans_userservice_userService() As String
            Get
                Return CType(Me("WinnerToQnbEfinans_tr_com_efinans_userservice_userService"),String)
            End Get
        End Property
    End Class
End Namespace
