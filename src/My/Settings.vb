Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The program's settings (My.Settings). The connection string is read from app.config, where
    ''' it points at the database server.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the new instance so that reads and writes of its properties are
        ''' locked across threads, and this single shared wrapper is what Default and My.Settings
        ''' return.
        ''' </summary>
        Private Shared ReadOnly defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' The attributes make the value application-scoped and read-only at run time. The value
        ''' comes from the connectionStrings entry in the configuration file, and the default in the
        ''' attribute is used only when no configured value exists.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,51433;Initial Catalog=EvvaRix;User ID=contacts;Password=contacts")>
        Public ReadOnly Property EvvaRixConnectionString() As String
            Get
                ' The indexer key must match the property name exactly. It returns an Object,
                ' which CType turns into a String.
                Return CType(Me("EvvaRixConnectionString"), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Contacts.My.MySettings
            Get
                ' Every caller gets the same shared instance, so a value read anywhere in the
                ' program comes from one object.
                Return Global.Contacts.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
