<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")> _
Friend NotInheritable Class Settings1
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings1 = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings1), Settings1)

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    Public Shared ReadOnly Property [Default]() As Settings1
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("COM1")> _
    Public Property ComPort() As String
        Get
            Return CType(Me("ComPort"), String)
        End Get
        Set(ByVal value As String)
            Me("ComPort") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15")> _
    Public Property DisplayInterval() As Integer
        Get
            Return CType(Me("DisplayInterval"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("DisplayInterval") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30")> _
    Public Property DisplayMax() As Integer
        Get
            Return CType(Me("DisplayMax"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("DisplayMax") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("Not Set")> _
    Public Property ScreenResolution() As String
        Get
            Return CType(Me("ScreenResolution"), String)
        End Get
        Set(ByVal value As String)
            Me("ScreenResolution") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property VerticalPosition() As Integer
        Get
            Return CType(Me("VerticalPosition"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("VerticalPosition") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4")> _
    Public Property BirdsPerGrouping() As Integer
        Get
            Return CType(Me("BirdsPerGrouping"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BirdsPerGrouping") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property OdraBody() As String
        Get
            Return CType(Me("OdraBody"), String)
        End Get
        Set(ByVal value As String)
            Me("OdraBody") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property EnableToOutstanding() As Boolean
        Get
            Return CType(Me("EnableToOutstanding"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("EnableToOutstanding") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property enjoy() As Boolean
        Get
            Return CType(Me("enjoy"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("enjoy") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property RacePointNameIsNormalCase() As Boolean
        Get
            Return CType(Me("RacePointNameIsNormalCase"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("RacePointNameIsNormalCase") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property IncludeJuniors() As Boolean
        Get
            Return CType(Me("IncludeJuniors"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("IncludeJuniors") = value
        End Set
    End Property
End Class
