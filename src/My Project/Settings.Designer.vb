Namespace My

    'ユーザーごとに保存される設定です。Form1 の FormClosing で保存されます。
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'Wave一覧
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property WavePath() As String
            Get
                Return CType(Me("WavePath"), String)
            End Get
            Set(ByVal value As String)
                Me("WavePath") = value
            End Set
        End Property

        'ウィンドウサイズ（0, 0 はデザイナの大きさのまま）
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property WindowSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("WindowSize"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("WindowSize") = value
            End Set
        End Property

        'メインフォームの仕切り
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("233")> _
        Public Property CenterBar() As Integer
            Get
                Return CType(Me("CenterBar"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CenterBar") = value
            End Set
        End Property

        'SoundEngine.exeの場所
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SEPath() As String
            Get
                Return CType(Me("SEPath"), String)
            End Get
            Set(ByVal value As String)
                Me("SEPath") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Sys40_BGM_Maker.My.MySettings
            Get
                Return Global.Sys40_BGM_Maker.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
