Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module, which is the only
    ''' way this project's settings are reached here.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.NEGAgenda.My.MySettings
            Get
                ' Every My.Settings read goes to MySettings.Default; no new settings object is
                ' made here.
                Return Global.NEGAgenda.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
