<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0")> _
Partial Public NotInheritable Class freeplayparamssettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As freeplayparamssettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New freeplayparamssettings), freeplayparamssettings)

    Public Shared ReadOnly Property [Default]() As freeplayparamssettings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("150000")> _
    Public Property startingbudget() As String
        Get
            Return CType(Me("startingbudget"), String)
        End Get
        Set(ByVal value As String)
            Me("startingbudget") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("11:30")> _
    Public Property starttime() As String
        Get
            Return CType(Me("starttime"), String)
        End Get
        Set(ByVal value As String)
            Me("starttime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("35000")> _
    Public Property earnings() As String
        Get
            Return CType(Me("earnings"), String)
        End Get
        Set(ByVal value As String)
            Me("earnings") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property fallenfrequency() As String
        Get
            Return CType(Me("fallenfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("fallenfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property fallenworth() As String
        Get
            Return CType(Me("fallenworth"), String)
        End Get
        Set(ByVal value As String)
            Me("fallenworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property shockfrequency() As String
        Get
            Return CType(Me("shockfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("shockfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property shockworth() As String
        Get
            Return CType(Me("shockworth"), String)
        End Get
        Set(ByVal value As String)
            Me("shockworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property cardiacfrequency() As String
        Get
            Return CType(Me("cardiacfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("cardiacfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property cardiacworth() As String
        Get
            Return CType(Me("cardiacworth"), String)
        End Get
        Set(ByVal value As String)
            Me("cardiacworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property poisoningfrequency() As String
        Get
            Return CType(Me("poisoningfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("poisoningfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property poisionworth() As String
        Get
            Return CType(Me("poisionworth"), String)
        End Get
        Set(ByVal value As String)
            Me("poisionworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property heartfrequency() As String
        Get
            Return CType(Me("heartfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("heartfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property heartworth() As String
        Get
            Return CType(Me("heartworth"), String)
        End Get
        Set(ByVal value As String)
            Me("heartworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property strokefrequency() As String
        Get
            Return CType(Me("strokefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("strokefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property strokeworth() As String
        Get
            Return CType(Me("strokeworth"), String)
        End Get
        Set(ByVal value As String)
            Me("strokeworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("90.0")> _
    Public Property lightningfrequency() As String
        Get
            Return CType(Me("lightningfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("lightningfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property lightningworth() As String
        Get
            Return CType(Me("lightningworth"), String)
        End Get
        Set(ByVal value As String)
            Me("lightningworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("25.0")> _
    Public Property lightningdamageradius() As String
        Get
            Return CType(Me("lightningdamageradius"), String)
        End Get
        Set(ByVal value As String)
            Me("lightningdamageradius") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property randomfirefrequency() As String
        Get
            Return CType(Me("randomfirefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("randomfirefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property randomfireworth() As String
        Get
            Return CType(Me("randomfireworth"), String)
        End Get
        Set(ByVal value As String)
            Me("randomfireworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("3.0")> _
    Public Property cigarettefrequency() As String
        Get
            Return CType(Me("cigarettefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("cigarettefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property cigaretteworth() As String
        Get
            Return CType(Me("cigaretteworth"), String)
        End Get
        Set(ByVal value As String)
            Me("cigaretteworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property cigarettemaxdropdistance() As String
        Get
            Return CType(Me("cigarettemaxdropdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("cigarettemaxdropdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.5")> _
    Public Property shopliftingfrequency() As String
        Get
            Return CType(Me("shopliftingfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("shopliftingfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property shopliftingworth() As String
        Get
            Return CType(Me("shopliftingworth"), String)
        End Get
        Set(ByVal value As String)
            Me("shopliftingworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
    Public Property shopliftingisarmed() As String
        Get
            Return CType(Me("shopliftingisarmed"), String)
        End Get
        Set(ByVal value As String)
            Me("shopliftingisarmed") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("3.0")> _
    Public Property shopliftingvictimwaittime() As String
        Get
            Return CType(Me("shopliftingvictimwaittime"), String)
        End Get
        Set(ByVal value As String)
            Me("shopliftingvictimwaittime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property shopliftingvictimmovedistance() As String
        Get
            Return CType(Me("shopliftingvictimmovedistance"), String)
        End Get
        Set(ByVal value As String)
            Me("shopliftingvictimmovedistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30.0")> _
    Public Property shoplifingvictimwavetime() As String
        Get
            Return CType(Me("shoplifingvictimwavetime"), String)
        End Get
        Set(ByVal value As String)
            Me("shoplifingvictimwavetime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property cartheftfrequency() As String
        Get
            Return CType(Me("cartheftfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("cartheftfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8.0")> _
    Public Property cartheftworth() As String
        Get
            Return CType(Me("cartheftworth"), String)
        End Get
        Set(ByVal value As String)
            Me("cartheftworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("75.0")> _
    Public Property cartheftmaxradius() As String
        Get
            Return CType(Me("cartheftmaxradius"), String)
        End Get
        Set(ByVal value As String)
            Me("cartheftmaxradius") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.5")> _
    Public Property caraccidentfrequency() As String
        Get
            Return CType(Me("caraccidentfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("caraccidentfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8.0")> _
    Public Property caraccidentworth() As String
        Get
            Return CType(Me("caraccidentworth"), String)
        End Get
        Set(ByVal value As String)
            Me("caraccidentworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("12.0")> _
    Public Property caraccidentsafetyradius() As String
        Get
            Return CType(Me("caraccidentsafetyradius"), String)
        End Get
        Set(ByVal value As String)
            Me("caraccidentsafetyradius") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property caraccidentlifedrain() As String
        Get
            Return CType(Me("caraccidentlifedrain"), String)
        End Get
        Set(ByVal value As String)
            Me("caraccidentlifedrain") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.5")> _
    Public Property rabiddogfrequency() As String
        Get
            Return CType(Me("rabiddogfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("rabiddogfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8.0")> _
    Public Property rabiddogworth() As String
        Get
            Return CType(Me("rabiddogworth"), String)
        End Get
        Set(ByVal value As String)
            Me("rabiddogworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10000.0")> _
    Public Property rabiddogresistance() As String
        Get
            Return CType(Me("rabiddogresistance"), String)
        End Get
        Set(ByVal value As String)
            Me("rabiddogresistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property rabiddogmaxdistance() As String
        Get
            Return CType(Me("rabiddogmaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("rabiddogmaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.4")> _
    Public Property trafficlightfrequency() As String
        Get
            Return CType(Me("trafficlightfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficlightfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property trafficlightworth() As String
        Get
            Return CType(Me("trafficlightworth"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficlightworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.4")> _
    Public Property railwaylightfrequency() As String
        Get
            Return CType(Me("railwaylightfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("railwaylightfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property railwaylightworth() As String
        Get
            Return CType(Me("railwaylightworth"), String)
        End Get
        Set(ByVal value As String)
            Me("railwaylightworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property fightfrequency() As String
        Get
            Return CType(Me("fightfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("fightfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property fightworth() As String
        Get
            Return CType(Me("fightworth"), String)
        End Get
        Set(ByVal value As String)
            Me("fightworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("100.0")> _
    Public Property fightresistance() As String
        Get
            Return CType(Me("fightresistance"), String)
        End Get
        Set(ByVal value As String)
            Me("fightresistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("25.0")> _
    Public Property fightmaxdistance() As String
        Get
            Return CType(Me("fightmaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("fightmaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property bombfrequency() As String
        Get
            Return CType(Me("bombfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("bombfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property bombworth() As String
        Get
            Return CType(Me("bombworth"), String)
        End Get
        Set(ByVal value As String)
            Me("bombworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("75.0")> _
    Public Property bombisarmed() As String
        Get
            Return CType(Me("bombisarmed"), String)
        End Get
        Set(ByVal value As String)
            Me("bombisarmed") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("75.0")> _
    Public Property bombmaxdistance() As String
        Get
            Return CType(Me("bombmaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("bombmaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("120.0")> _
    Public Property bombmaxbombtime() As String
        Get
            Return CType(Me("bombmaxbombtime"), String)
        End Get
        Set(ByVal value As String)
            Me("bombmaxbombtime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("90.0")> _
    Public Property bombminboxtime() As String
        Get
            Return CType(Me("bombminboxtime"), String)
        End Get
        Set(ByVal value As String)
            Me("bombminboxtime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.5")> _
    Public Property hostagefrequency() As String
        Get
            Return CType(Me("hostagefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("hostagefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property hostageworth() As String
        Get
            Return CType(Me("hostageworth"), String)
        End Get
        Set(ByVal value As String)
            Me("hostageworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("300.0")> _
    Public Property hostageflightcartime() As String
        Get
            Return CType(Me("hostageflightcartime"), String)
        End Get
        Set(ByVal value As String)
            Me("hostageflightcartime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property hostagemaxdistance() As String
        Get
            Return CType(Me("hostagemaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("hostagemaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.5")> _
    Public Property arsonistfrequency() As String
        Get
            Return CType(Me("arsonistfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("arsonistfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property arsonistworth() As String
        Get
            Return CType(Me("arsonistworth"), String)
        End Get
        Set(ByVal value As String)
            Me("arsonistworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("45.0")> _
    Public Property arsonisttimetonextarson() As String
        Get
            Return CType(Me("arsonisttimetonextarson"), String)
        End Get
        Set(ByVal value As String)
            Me("arsonisttimetonextarson") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property arsonistmaxdistance() As String
        Get
            Return CType(Me("arsonistmaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("arsonistmaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property demofrequency() As String
        Get
            Return CType(Me("demofrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("demofrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property demoworth() As String
        Get
            Return CType(Me("demoworth"), String)
        End Get
        Set(ByVal value As String)
            Me("demoworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property demomaxdistance() As String
        Get
            Return CType(Me("demomaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("demomaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10")> _
    Public Property demomaxdemons() As String
        Get
            Return CType(Me("demomaxdemons"), String)
        End Get
        Set(ByVal value As String)
            Me("demomaxdemons") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60.0")> _
    Public Property democalmdowntime() As String
        Get
            Return CType(Me("democalmdowntime"), String)
        End Get
        Set(ByVal value As String)
            Me("democalmdowntime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30.0")> _
    Public Property demomolotovtime() As String
        Get
            Return CType(Me("demomolotovtime"), String)
        End Get
        Set(ByVal value As String)
            Me("demomolotovtime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("25.0")> _
    Public Property demomaxattractradius() As String
        Get
            Return CType(Me("demomaxattractradius"), String)
        End Get
        Set(ByVal value As String)
            Me("demomaxattractradius") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property bankfrequency() As String
        Get
            Return CType(Me("bankfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("bankfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property bankworth() As String
        Get
            Return CType(Me("bankworth"), String)
        End Get
        Set(ByVal value As String)
            Me("bankworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property banktimeinbank() As String
        Get
            Return CType(Me("banktimeinbank"), String)
        End Get
        Set(ByVal value As String)
            Me("banktimeinbank") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property bankmaxdistance() As String
        Get
            Return CType(Me("bankmaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("bankmaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.5")> _
    Public Property pickpocketfrequency() As String
        Get
            Return CType(Me("pickpocketfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("pickpocketfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("25.0")> _
    Public Property pickpocketisarmed() As String
        Get
            Return CType(Me("pickpocketisarmed"), String)
        End Get
        Set(ByVal value As String)
            Me("pickpocketisarmed") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property pickpocketmaxdistance() As String
        Get
            Return CType(Me("pickpocketmaxdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("pickpocketmaxdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property pickpocketworth() As String
        Get
            Return CType(Me("pickpocketworth"), String)
        End Get
        Set(ByVal value As String)
            Me("pickpocketworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property drowningfrequency() As String
        Get
            Return CType(Me("drowningfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("drowningfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property drowningworth() As String
        Get
            Return CType(Me("drowningworth"), String)
        End Get
        Set(ByVal value As String)
            Me("drowningworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.8")> _
    Public Property railwayfrequency() As String
        Get
            Return CType(Me("railwayfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("railwayfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property railwayworth() As String
        Get
            Return CType(Me("railwayworth"), String)
        End Get
        Set(ByVal value As String)
            Me("railwayworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property railwaychangeofmind() As String
        Get
            Return CType(Me("railwaychangeofmind"), String)
        End Get
        Set(ByVal value As String)
            Me("railwaychangeofmind") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.8")> _
    Public Property windowfrequency() As String
        Get
            Return CType(Me("windowfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("windowfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property windowworth() As String
        Get
            Return CType(Me("windowworth"), String)
        End Get
        Set(ByVal value As String)
            Me("windowworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("25.0")> _
    Public Property windowchangeofmind() As String
        Get
            Return CType(Me("windowchangeofmind"), String)
        End Get
        Set(ByVal value As String)
            Me("windowchangeofmind") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("180.0")> _
    Public Property windowwaittime() As String
        Get
            Return CType(Me("windowwaittime"), String)
        End Get
        Set(ByVal value As String)
            Me("windowwaittime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property vehiclefirefrequency() As String
        Get
            Return CType(Me("vehiclefirefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("vehiclefirefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property vehiclefireworth() As String
        Get
            Return CType(Me("vehiclefireworth"), String)
        End Get
        Set(ByVal value As String)
            Me("vehiclefireworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("600")> _
    Public Property vehiclefiretimetillexplosion() As String
        Get
            Return CType(Me("vehiclefiretimetillexplosion"), String)
        End Get
        Set(ByVal value As String)
            Me("vehiclefiretimetillexplosion") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.8")> _
    Public Property gasfrequency() As String
        Get
            Return CType(Me("gasfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("gasfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property gasworth() As String
        Get
            Return CType(Me("gasworth"), String)
        End Get
        Set(ByVal value As String)
            Me("gasworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property electricfrequency() As String
        Get
            Return CType(Me("electricfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("electricfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property electricworth() As String
        Get
            Return CType(Me("electricworth"), String)
        End Get
        Set(ByVal value As String)
            Me("electricworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property electricburnhouse() As String
        Get
            Return CType(Me("electricburnhouse"), String)
        End Get
        Set(ByVal value As String)
            Me("electricburnhouse") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property electricinjurepeople() As String
        Get
            Return CType(Me("electricinjurepeople"), String)
        End Get
        Set(ByVal value As String)
            Me("electricinjurepeople") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property gunworth() As String
        Get
            Return CType(Me("gunworth"), String)
        End Get
        Set(ByVal value As String)
            Me("gunworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.0")> _
    Public Property gunresistance() As String
        Get
            Return CType(Me("gunresistance"), String)
        End Get
        Set(ByVal value As String)
            Me("gunresistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("20.0")> _
    Public Property gunrange() As String
        Get
            Return CType(Me("gunrange"), String)
        End Get
        Set(ByVal value As String)
            Me("gunrange") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("250")> _
    Public Property gunpower() As String
        Get
            Return CType(Me("gunpower"), String)
        End Get
        Set(ByVal value As String)
            Me("gunpower") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property gunduration() As String
        Get
            Return CType(Me("gunduration"), String)
        End Get
        Set(ByVal value As String)
            Me("gunduration") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("120.0")> _
    Public Property gunangle() As String
        Get
            Return CType(Me("gunangle"), String)
        End Get
        Set(ByVal value As String)
            Me("gunangle") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property gunfrequency() As String
        Get
            Return CType(Me("gunfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("gunfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property gunspread() As String
        Get
            Return CType(Me("gunspread"), String)
        End Get
        Set(ByVal value As String)
            Me("gunspread") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
    Public Property murderfrequency() As String
        Get
            Return CType(Me("murderfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("murderfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property murderworth() As String
        Get
            Return CType(Me("murderworth"), String)
        End Get
        Set(ByVal value As String)
            Me("murderworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("25.0")> _
    Public Property murdervictim() As String
        Get
            Return CType(Me("murdervictim"), String)
        End Get
        Set(ByVal value As String)
            Me("murdervictim") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property quakefrequency() As String
        Get
            Return CType(Me("quakefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("quakefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property quakeworth() As String
        Get
            Return CType(Me("quakeworth"), String)
        End Get
        Set(ByVal value As String)
            Me("quakeworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2")> _
    Public Property quakeburninghouse() As String
        Get
            Return CType(Me("quakeburninghouse"), String)
        End Get
        Set(ByVal value As String)
            Me("quakeburninghouse") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property quakeshakeduration() As String
        Get
            Return CType(Me("quakeshakeduration"), String)
        End Get
        Set(ByVal value As String)
            Me("quakeshakeduration") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30.0")> _
    Public Property quakeshakestrength() As String
        Get
            Return CType(Me("quakeshakestrength"), String)
        End Get
        Set(ByVal value As String)
            Me("quakeshakestrength") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5")> _
    Public Property quakeinjuredpersons() As String
        Get
            Return CType(Me("quakeinjuredpersons"), String)
        End Get
        Set(ByVal value As String)
            Me("quakeinjuredpersons") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.5")> _
    Public Property birdflufrequency() As String
        Get
            Return CType(Me("birdflufrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("birdflufrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property birdfluworth() As String
        Get
            Return CType(Me("birdfluworth"), String)
        End Get
        Set(ByVal value As String)
            Me("birdfluworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property birdflucontamrange() As String
        Get
            Return CType(Me("birdflucontamrange"), String)
        End Get
        Set(ByVal value As String)
            Me("birdflucontamrange") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property hailfrequency() As String
        Get
            Return CType(Me("hailfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("hailfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property hailworth() As String
        Get
            Return CType(Me("hailworth"), String)
        End Get
        Set(ByVal value As String)
            Me("hailworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4")> _
    Public Property hailminvictims() As String
        Get
            Return CType(Me("hailminvictims"), String)
        End Get
        Set(ByVal value As String)
            Me("hailminvictims") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8")> _
    Public Property hailmaxvictims() As String
        Get
            Return CType(Me("hailmaxvictims"), String)
        End Get
        Set(ByVal value As String)
            Me("hailmaxvictims") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1")> _
    Public Property mailmindamage() As String
        Get
            Return CType(Me("mailmindamage"), String)
        End Get
        Set(ByVal value As String)
            Me("mailmindamage") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("3")> _
    Public Property hailmaxdamage() As String
        Get
            Return CType(Me("hailmaxdamage"), String)
        End Get
        Set(ByVal value As String)
            Me("hailmaxdamage") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("4.0")> _
    Public Property amokdrivefrequency() As String
        Get
            Return CType(Me("amokdrivefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("amokdrivefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8.0")> _
    Public Property amokdriveworth() As String
        Get
            Return CType(Me("amokdriveworth"), String)
        End Get
        Set(ByVal value As String)
            Me("amokdriveworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30.0")> _
    Public Property amokdriveminduration() As String
        Get
            Return CType(Me("amokdriveminduration"), String)
        End Get
        Set(ByVal value As String)
            Me("amokdriveminduration") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2000.0")> _
    Public Property amokdrivepathdistance() As String
        Get
            Return CType(Me("amokdrivepathdistance"), String)
        End Get
        Set(ByVal value As String)
            Me("amokdrivepathdistance") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property trafficjamfrequency() As String
        Get
            Return CType(Me("trafficjamfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficjamfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property trafficjamworth() As String
        Get
            Return CType(Me("trafficjamworth"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficjamworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("20")> _
    Public Property trafficjamnumcarsstart() As String
        Get
            Return CType(Me("trafficjamnumcarsstart"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficjamnumcarsstart") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10")> _
    Public Property trafficjamnumcarsfinish() As String
        Get
            Return CType(Me("trafficjamnumcarsfinish"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficjamnumcarsfinish") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("300.0")> _
    Public Property trafficjamcountdown() As String
        Get
            Return CType(Me("trafficjamcountdown"), String)
        End Get
        Set(ByVal value As String)
            Me("trafficjamcountdown") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.5")> _
    Public Property hydrantfrequency() As String
        Get
            Return CType(Me("hydrantfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("hydrantfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property hydrantworth() As String
        Get
            Return CType(Me("hydrantworth"), String)
        End Get
        Set(ByVal value As String)
            Me("hydrantworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property sabotagefrequency() As String
        Get
            Return CType(Me("sabotagefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("sabotagefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("10.0")> _
    Public Property sabotageworth() As String
        Get
            Return CType(Me("sabotageworth"), String)
        End Get
        Set(ByVal value As String)
            Me("sabotageworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60.0")> _
    Public Property sabotageminduration() As String
        Get
            Return CType(Me("sabotageminduration"), String)
        End Get
        Set(ByVal value As String)
            Me("sabotageminduration") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property sabotagetime() As String
        Get
            Return CType(Me("sabotagetime"), String)
        End Get
        Set(ByVal value As String)
            Me("sabotagetime") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30.0")> _
    Public Property sabotagewait() As String
        Get
            Return CType(Me("sabotagewait"), String)
        End Get
        Set(ByVal value As String)
            Me("sabotagewait") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("90.0")> _
    Public Property sabotageexplode() As String
        Get
            Return CType(Me("sabotageexplode"), String)
        End Get
        Set(ByVal value As String)
            Me("sabotageexplode") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.5")> _
    Public Property electricshockfrequency() As String
        Get
            Return CType(Me("electricshockfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("electricshockfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property electricshockworth() As String
        Get
            Return CType(Me("electricshockworth"), String)
        End Get
        Set(ByVal value As String)
            Me("electricshockworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("100.0")> _
    Public Property electricshockradius() As String
        Get
            Return CType(Me("electricshockradius"), String)
        End Get
        Set(ByVal value As String)
            Me("electricshockradius") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property sniperfrequency() As String
        Get
            Return CType(Me("sniperfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("sniperfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8.0")> _
    Public Property sniperworth() As String
        Get
            Return CType(Me("sniperworth"), String)
        End Get
        Set(ByVal value As String)
            Me("sniperworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("30.0")> _
    Public Property sniperminduration() As String
        Get
            Return CType(Me("sniperminduration"), String)
        End Get
        Set(ByVal value As String)
            Me("sniperminduration") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("2.0")> _
    Public Property missingfrequency() As String
        Get
            Return CType(Me("missingfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("missingfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("5.0")> _
    Public Property missingworth() As String
        Get
            Return CType(Me("missingworth"), String)
        End Get
        Set(ByVal value As String)
            Me("missingworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.1")> _
    Public Property missinginjure() As String
        Get
            Return CType(Me("missinginjure"), String)
        End Get
        Set(ByVal value As String)
            Me("missinginjure") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("7.5")> _
    Public Property homocidefrequency() As String
        Get
            Return CType(Me("homocidefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("homocidefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1.0")> _
    Public Property homocideworth() As String
        Get
            Return CType(Me("homocideworth"), String)
        End Get
        Set(ByVal value As String)
            Me("homocideworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1000.0")> _
    Public Property homocideattract() As String
        Get
            Return CType(Me("homocideattract"), String)
        End Get
        Set(ByVal value As String)
            Me("homocideattract") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
    Public Property cloudfrequency() As String
        Get
            Return CType(Me("cloudfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("cloudfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("15.0")> _
    Public Property cloudworth() As String
        Get
            Return CType(Me("cloudworth"), String)
        End Get
        Set(ByVal value As String)
            Me("cloudworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("1000.0")> _
    Public Property cloudcontam() As String
        Get
            Return CType(Me("cloudcontam"), String)
        End Get
        Set(ByVal value As String)
            Me("cloudcontam") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("3.0")> _
    Public Property zombiefrequency() As String
        Get
            Return CType(Me("zombiefrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("zombiefrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8.0")> _
    Public Property zombieworth() As String
        Get
            Return CType(Me("zombieworth"), String)
        End Get
        Set(ByVal value As String)
            Me("zombieworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property zombieignoredate() As String
        Get
            Return CType(Me("zombieignoredate"), String)
        End Get
        Set(ByVal value As String)
            Me("zombieignoredate") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("3.0")> _
    Public Property sylvesterfrequency() As String
        Get
            Return CType(Me("sylvesterfrequency"), String)
        End Get
        Set(ByVal value As String)
            Me("sylvesterfrequency") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
    Public Property sylvesterworth() As String
        Get
            Return CType(Me("sylvesterworth"), String)
        End Get
        Set(ByVal value As String)
            Me("sylvesterworth") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("90.0")> _
    Public Property sylvesterduration() As String
        Get
            Return CType(Me("sylvesterduration"), String)
        End Get
        Set(ByVal value As String)
            Me("sylvesterduration") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property sylvesterignoredate() As String
        Get
            Return CType(Me("sylvesterignoredate"), String)
        End Get
        Set(ByVal value As String)
            Me("sylvesterignoredate") = value
        End Set
    End Property
End Class
