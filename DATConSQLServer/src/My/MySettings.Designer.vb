Option Strict On
Option Explicit On

Namespace My

    'Credenciales de la conexión SQL Server (usuario y contraseña de desarrollo); se cambian en el
    'fichero .config del programa, sección DATConSQLServer.My.MySettings.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("sa")>
        Public ReadOnly Property UsuarioBBDD() As String
            Get
                Return CType(Me("UsuarioBBDD"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("desarrollo")>
        Public ReadOnly Property PasswordBBDD() As String
            Get
                Return CType(Me("PasswordBBDD"), String)
            End Get
        End Property
    End Class
End Namespace
