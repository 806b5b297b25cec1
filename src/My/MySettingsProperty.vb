' Gives the program one shared settings object, reachable as My.Settings, by returning
' MySettings.Default from a read-only module property.
Namespace My
    <Microsoft.VisualBasic.HideModuleName()> _
    <System.Diagnostics.DebuggerNonUserCode()> _
    Friend Module MySettingsProperty
        <System.ComponentModel.Design.HelpKeyword("My.Settings")> _
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
