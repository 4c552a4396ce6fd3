Namespace My

    ' What the program keeps between runs, in the user's settings file.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        ' The data file opened last.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LastFile() As String
            Get
                Return CType(Me("LastFile"), String)
            End Get
            Set(ByVal value As String)
                Me("LastFile") = value
            End Set
        End Property

        ' True: open the last file at start (前回使用したファイルを開く); False: ask for a file.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property OpenAuto() As Boolean
            Get
                Return CType(Me("OpenAuto"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OpenAuto") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.myPNDBpc.My.MySettings
            Get
                Return Global.myPNDBpc.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
