Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The program's settings. The client database is a file beside the program; the
    ''' server strings hold @@@@ where the centre's address goes.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|\AGCA_Client_DB.sdf")>
        Public ReadOnly Property TORVATEC_Client_DBConnectionString() As String
            Get
                Return CType(Me("TORVATEC_Client_DBConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|\AGCA_Client_DB.sdf")>
        Public ReadOnly Property AGCA_Client_DBConnectionString() As String
            Get
                Return CType(Me("AGCA_Client_DBConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=\\@@@@\AGCAdata\agcaDB.mdb")>
        Public ReadOnly Property Agca_Server_con() As String
            Get
                Return CType(Me("Agca_Server_con"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=\\@@@@\AGCAdata\Demo\TORVATECDemoDB.mdb")>
        Public ReadOnly Property Torvatec_Server_con() As String
            Get
                Return CType(Me("Torvatec_Server_con"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.JalriRix.My.MySettings
            Get
                Return Global.JalriRix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
