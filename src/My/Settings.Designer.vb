Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("889, 710")> _
        Public Property HeightWidth() As Global.System.Drawing.Size
            Get
                Return CType(Me("HeightWidth"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("HeightWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property ScreenLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ScreenLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("ScreenLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property WasFullScreen() As Boolean
            Get
                Return CType(Me("WasFullScreen"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("WasFullScreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property FileNameFormats() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("FileNameFormats"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("FileNameFormats") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property DirFormats() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("DirFormats"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("DirFormats") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property FileNameFormat() As String
            Get
                Return CType(Me("FileNameFormat"), String)
            End Get
            Set(ByVal value As String)
                Me("FileNameFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property DirFormat() As String
            Get
                Return CType(Me("DirFormat"), String)
            End Get
            Set(ByVal value As String)
                Me("DirFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TargetDir() As String
            Get
                Return CType(Me("TargetDir"), String)
            End Get
            Set(ByVal value As String)
                Me("TargetDir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SortFiles() As Boolean
            Get
                Return CType(Me("SortFiles"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SortFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property MovePics() As Boolean
            Get
                Return CType(Me("MovePics"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MovePics") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DeleteFolders() As Boolean
            Get
                Return CType(Me("DeleteFolders"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DeleteFolders") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        <Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property BGImage() As String
            Get
                Return CType(Me("BGImage"), String)
            End Get
            Set(ByVal value As String)
                Me("BGImage") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.AudioBot.My.MySettings
            Get
                Return Global.AudioBot.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
