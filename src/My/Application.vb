Namespace My
    'Spuštění programu: hlavním oknem je Form1
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' MainForm set here is the form the application framework shows when the program
            ' starts.
            Me.MainForm = Global.Gold_PassCage.Form1
        End Sub
    End Class
End Namespace

Namespace My
    'My.Settings: výchozí instance nastavení
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Gold_PassCage.My.MySettings
            Get
                ' Every read returns the shared MySettings.Default object, so a value changed
                ' through My.Settings is seen by all callers.
                Return Global.Gold_PassCage.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
