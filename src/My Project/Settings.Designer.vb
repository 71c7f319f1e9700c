'------------------------------------------------------------------------------
' Einstellungen des Programms (My.Settings)
'   DralevikConnectionString : Verbindung zur eigenen Datenbank Dralevik.mdb
'   DSVAlpinConnectionString : Verbindung zur geöffneten DSVAlpin Bewerbsdatei
'   Version                  : Versionsbezeichnung (höchstens 50 Zeichen)
'------------------------------------------------------------------------------
Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DralevikConnectionString() As String
            Get
                Return CType(Me("DralevikConnectionString"), String)
            End Get
            Set(value As String)
                Me("DralevikConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DSVAlpinConnectionString() As String
            Get
                Return CType(Me("DSVAlpinConnectionString"), String)
            End Get
            Set(value As String)
                Me("DSVAlpinConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0.0")> _
        Public Property Version() As String
            Get
                Return CType(Me("Version"), String)
            End Get
            Set(value As String)
                Me("Version") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.DRALEVIK.My.MySettings
            Get
                Return Global.DRALEVIK.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
