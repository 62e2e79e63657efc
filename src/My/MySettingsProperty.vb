Namespace My

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' Read-only, so callers cannot replace the settings object it hands out.
        ''' </summary>
        Friend ReadOnly Property Settings() As Global.ADwinDriverDemo.My.MySettings
            Get
                Return Global.ADwinDriverDemo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
