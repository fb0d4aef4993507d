Namespace My

    ''' <summary>
    ''' The program's user settings, copied into Define.InitValue by Common.ReadInitValue and back
    ''' by Common.SaveConfig.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("HPM6")> _
        Public Property ModName() As String
            Get
                Return CType(Me("ModName"), String)
            End Get
            Set(ByVal value As String)
                Me("ModName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Languange() As String
            Get
                Return CType(Me("Languange"), String)
            End Get
            Set(ByVal value As String)
                Me("Languange") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("USB")> _
        Public Property COM() As String
            Get
                Return CType(Me("COM"), String)
            End Get
            Set(ByVal value As String)
                Me("COM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Technician1() As String
            Get
                Return CType(Me("Technician1"), String)
            End Get
            Set(ByVal value As String)
                Me("Technician1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Technician2() As String
            Get
                Return CType(Me("Technician2"), String)
            End Get
            Set(ByVal value As String)
                Me("Technician2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Engineer() As String
            Get
                Return CType(Me("Engineer"), String)
            End Get
            Set(ByVal value As String)
                Me("Engineer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Update() As String
            Get
                Return CType(Me("Update"), String)
            End Get
            Set(ByVal value As String)
                Me("Update") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Encrypted() As Boolean
            Get
                Return CType(Me("Encrypted"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Encrypted") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CloudSet() As Boolean
            Get
                Return CType(Me("CloudSet"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CloudSet") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.HGM9X00.My.MySettings
            Get
                Return Global.HGM9X00.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
