Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Tecaj() As Decimal
            Get
                Return CType(Me("Tecaj"),Decimal)
            End Get
            Set
                Me("Tecaj") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Provizija() As Decimal
            Get
                Return CType(Me("Provizija"),Decimal)
            End Get
            Set
                Me("Provizija") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=sql1.db-host.example;Initial Catalog=TELNEREX_Zagreb0012012;Persist Security Info=T"& _ 
            "rue;Integrated Security=True")>  _
        Public ReadOnly Property TELNEREX_SpecificConnectionString() As String
            Get
                Return CType(Me("TELNEREX_SpecificConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=192.168.1.12,1679;Initial Catalog=LanveMex;Integrated Security=True")>  _
        Public ReadOnly Property LanveMexConnectionString() As String
            Get
                Return CType(Me("LanveMexConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=192.168.1.12,1679;Initial Catalog=LanveMex0042010;Integrated Security"& _ 
            "=True")>  _
        Public ReadOnly Property LanveMexSpecificConnectionString() As String
            Get
                Return CType(Me("LanveMexSpecificConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=10.111.10.21;Initial Catalog=GalsalioDGS0032010;Persist Security Info=T"& _ 
            "rue;Integrated Security=False")>  _
        Public ReadOnly Property GalsalioSpecificConnectionString() As String
            Get
                Return CType(Me("GalsalioSpecificConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=QUATANEX;Initial Catalog=VelveLor;Integrated Security=False")>  _
        Public ReadOnly Property VelveLorConnectionString() As String
            Get
                Return CType(Me("VelveLorConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=QUATANEX;Initial Catalog=VelveLor0022009;Integrated Security=True")>  _
        Public ReadOnly Property VelveLorSpecificConnectionString() As String
            Get
                Return CType(Me("VelveLorSpecificConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=sql1.db-host.example;Initial Catalog=TELNEREX_Zagreb0012012;Persist Security Info=T"& _ 
            "rue;Integrated Security=True")>  _
        Public ReadOnly Property TELNEREX_InterfaceConnectionString() As String
            Get
                Return CType(Me("TELNEREX_InterfaceConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://office.service-host.example/Services/DominoService.asmx")>  _
        Public ReadOnly Property DominoConverter_SyneliaWDSLService_DominoService() As String
            Get
                Return CType(Me("DominoConverter_SyneliaWDSLService_DominoService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=Domino;Initial Catalog=Razvoj0012007;Integrated Security=True")>  _
        Public ReadOnly Property DefaultConnectionStringSpecific() As String
            Get
                Return CType(Me("DefaultConnectionStringSpecific"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=Domino;Initial Catalog=Razvoj;Integrated Security=True")>  _
        Public ReadOnly Property DefaultConnectionString() As String
            Get
                Return CType(Me("DefaultConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=Domino;Initial Catalog=Bradaza;Integrated Security=True")>  _
        Public ReadOnly Property TelroFen_InterfaceConnectionString() As String
            Get
                Return CType(Me("TelroFen_InterfaceConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=Domino;Initial Catalog=Bradaza0942011;Integrated Security=True")>  _
        Public ReadOnly Property TelroFen_SpecificConnectionString() As String
            Get
                Return CType(Me("TelroFen_SpecificConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://gw.mobitelmedia.hr:8080/sms/5192")>  _
        Public ReadOnly Property TELNEREX_SMSGatewayUrl() As String
            Get
                Return CType(Me("TELNEREX_SMSGatewayUrl"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.DominoConverter.My.MySettings
            Get
                Return Global.DominoConverter.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
