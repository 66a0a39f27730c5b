<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0")> _
Public NotInheritable Class defaults
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As defaults = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New defaults), defaults)

    Public Shared ReadOnly Property [Default]() As defaults
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1024")> _
    Public Property screenwidth() As String
        Get
            Return CType(Me("screenwidth"), String)
        End Get
        Set(ByVal value As String)
            Me("screenwidth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("768")> _
    Public Property screenheight() As String
        Get
            Return CType(Me("screenheight"), String)
        End Get
        Set(ByVal value As String)
            Me("screenheight") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("74.")> _
    Public Property maxcampitch() As String
        Get
            Return CType(Me("maxcampitch"), String)
        End Get
        Set(ByVal value As String)
            Me("maxcampitch") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("47.")> _
    Public Property mincampitch() As String
        Get
            Return CType(Me("mincampitch"), String)
        End Get
        Set(ByVal value As String)
            Me("mincampitch") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2850")> _
    Public Property maxcamz() As String
        Get
            Return CType(Me("maxcamz"), String)
        End Get
        Set(ByVal value As String)
            Me("maxcamz") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1400.")> _
    Public Property mincamz() As String
        Get
            Return CType(Me("mincamz"), String)
        End Get
        Set(ByVal value As String)
            Me("mincamz") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property bloom() As String
        Get
            Return CType(Me("bloom"), String)
        End Get
        Set(ByVal value As String)
            Me("bloom") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property occlusion() As String
        Get
            Return CType(Me("occlusion"), String)
        End Get
        Set(ByVal value As String)
            Me("occlusion") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property gameshadows() As String
        Get
            Return CType(Me("gameshadows"), String)
        End Get
        Set(ByVal value As String)
            Me("gameshadows") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property objectshadows() As String
        Get
            Return CType(Me("objectshadows"), String)
        End Get
        Set(ByVal value As String)
            Me("objectshadows") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property fullscreen() As String
        Get
            Return CType(Me("fullscreen"), String)
        End Get
        Set(ByVal value As String)
            Me("fullscreen") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property hardwarecursor() As String
        Get
            Return CType(Me("hardwarecursor"), String)
        End Get
        Set(ByVal value As String)
            Me("hardwarecursor") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property novideo() As String
        Get
            Return CType(Me("novideo"), String)
        End Get
        Set(ByVal value As String)
            Me("novideo") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property tutorial() As String
        Get
            Return CType(Me("tutorial"), String)
        End Get
        Set(ByVal value As String)
            Me("tutorial") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property showfps() As String
        Get
            Return CType(Me("showfps"), String)
        End Get
        Set(ByVal value As String)
            Me("showfps") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("80.")> _
    Public Property h_maxcampitch() As String
        Get
            Return CType(Me("h_maxcampitch"), String)
        End Get
        Set(ByVal value As String)
            Me("h_maxcampitch") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15")> _
    Public Property h_mincampitch() As String
        Get
            Return CType(Me("h_mincampitch"), String)
        End Get
        Set(ByVal value As String)
            Me("h_mincampitch") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("3500")> _
    Public Property h_maxcamz() As String
        Get
            Return CType(Me("h_maxcamz"), String)
        End Get
        Set(ByVal value As String)
            Me("h_maxcamz") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("100.")> _
    Public Property h_mincamz() As String
        Get
            Return CType(Me("h_mincamz"), String)
        End Get
        Set(ByVal value As String)
            Me("h_mincamz") = value
        End Set
    End Property
End Class
