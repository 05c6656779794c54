''' <summary>
''' Returns the shared default settings instance, so every caller reads and writes the same settings
''' object.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCode(), _
 Global.Microsoft.VisualBasic.HideModuleName()> _
Friend Module SettingsAccessor

    <Global.System.ComponentModel.Design.HelpKeyword("My.Settings")> _
    Friend ReadOnly Property AppSettings() As My.MySettings
        Get
            Return My.MySettings.Default
        End Get
    End Property

End Module
