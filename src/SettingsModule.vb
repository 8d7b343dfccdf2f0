' Exposes the application's default settings object through one read-only property that needs no
' module prefix.
Option Explicit On

''' <summary>
''' HideModuleName lets callers write GetSettings without the module name, and the debugger steps
''' over this code.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module SettingsModule

    Friend ReadOnly Property GetSettings() As Global.My.MySettings
        Get
            Return Global.My.MySettings.Default
        End Get
    End Property

End Module
