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

        ' True: the main window opens where and as large as it was when it last closed (前回終了時の位置とサイズ).
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property WindowMode() As Boolean
            Get
                Return CType(Me("WindowMode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("WindowMode") = value
            End Set
        End Property

        ' True: the main window's width fits the grid's visible columns (一覧の幅に合わせる).
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property WindowAutoWidth() As Boolean
            Get
                Return CType(Me("WindowAutoWidth"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("WindowAutoWidth") = value
            End Set
        End Property

        ' Where the main window is placed at start (右上 … 左下); empty leaves it where the system puts it.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property StartWindowManualPosition() As String
            Get
                Return CType(Me("StartWindowManualPosition"), String)
            End Get
            Set(ByVal value As String)
                Me("StartWindowManualPosition") = value
            End Set
        End Property

        ' The main window's height at start; 0 keeps the designed height.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartWindowManualHeight() As Integer
            Get
                Return CType(Me("StartWindowManualHeight"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartWindowManualHeight") = value
            End Set
        End Property

        ' The main window's bounds when it last closed.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0, 0, 0, 0")> _
        Public Property WindowBounds() As Global.System.Drawing.Rectangle
            Get
                Return CType(Me("WindowBounds"), Global.System.Drawing.Rectangle)
            End Get
            Set(ByVal value As Global.System.Drawing.Rectangle)
                Me("WindowBounds") = value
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
