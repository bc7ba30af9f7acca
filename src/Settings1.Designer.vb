<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")> _
Friend NotInheritable Class Settings1
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings1 = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings1), Settings1)

    Public Shared ReadOnly Property [Default]() As Settings1
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("90")> _
    Public Property volume() As Integer
        Get
            Return CType(Me("volume"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("volume") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property LN() As Integer
        Get
            Return CType(Me("LN"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("LN") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property balance() As Integer
        Get
            Return CType(Me("balance"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("balance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property Notify() As Boolean
        Get
            Return CType(Me("Notify"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("Notify") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property TopMost() As Boolean
        Get
            Return CType(Me("TopMost"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("TopMost") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("200")> _
    Public Property Top() As Integer
        Get
            Return CType(Me("Top"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("Top") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("200")> _
    Public Property Left() As Integer
        Get
            Return CType(Me("Left"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("Left") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1")> _
    Public Property Opacity() As Single
        Get
            Return CType(Me("Opacity"), Single)
        End Get
        Set(ByVal value As Single)
            Me("Opacity") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property hotkeys() As Boolean
        Get
            Return CType(Me("hotkeys"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("hotkeys") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("Default")> _
    Public Property style() As String
        Get
            Return CType(Me("style"), String)
        End Get
        Set(ByVal value As String)
            Me("style") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("http://stream-server.example/")> _
    Public Property server() As String
        Get
            Return CType(Me("server"), String)
        End Get
        Set(ByVal value As String)
            Me("server") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("ruslist.boo")> _
    Public Property curlist() As String
        Get
            Return CType(Me("curlist"), String)
        End Get
        Set(ByVal value As String)
            Me("curlist") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("Русские")> _
    Public Property curlistname() As String
        Get
            Return CType(Me("curlistname"), String)
        End Get
        Set(ByVal value As String)
            Me("curlistname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property escape() As Boolean
        Get
            Return CType(Me("escape"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("escape") = value
        End Set
    End Property
End Class
