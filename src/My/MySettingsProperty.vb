Namespace My

    ''' <summary>
    ''' Exposes MySettings.Default as My.Settings.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' Each read returns MySettings.Default, so the tests see values written here when they
        ''' later build a new Form1 from My.Settings.
        ''' </summary>
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
