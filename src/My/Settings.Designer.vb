Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self giveWeapon(""weapon_name_mp"");" & vbCrLf & "self switchToWeapon(""weapon_name_mp"");" & vbCrLf & "self takeAllWeapons();")> _
        Public ReadOnly Property weapons() As String
            Get
                Return CType(Me("weapons"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self setActionSlot(1, ""nightvision"");" & vbCrLf & "self setActionSlot(3, ""altMode"");" & vbCrLf & "self setActionSlot(4, """");")> _
        Public ReadOnly Property actionslots() As String
            Get
                Return CType(Me("actionslots"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("car = spawn(""script_model"", self.origin + (0, 100, 0));" & vbCrLf & "car setModel(""vehicle_model_name"");" & vbCrLf & "car rotateYaw(360, 5);")> _
        Public ReadOnly Property carsetc() As String
            Get
                Return CType(Me("carsetc"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self setWeaponAmmoClip(self getCurrentWeapon(), 999);" & vbCrLf & "self setWeaponAmmoStock(self getCurrentWeapon(), 999);")> _
        Public ReadOnly Property ammo() As String
            Get
                Return CType(Me("ammo"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self allowSpectateTeam(""freelook"", true);" & vbCrLf & "self.sessionstate = ""spectator"";")> _
        Public ReadOnly Property ufo() As String
            Get
                Return CType(Me("ufo"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self.maxhealth = 90000;" & vbCrLf & "self.health = self.maxhealth;")> _
        Public ReadOnly Property god() As String
            Get
                Return CType(Me("god"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self setPerk(""perk_name"");" & vbCrLf & "self setPerk(""perk_name_pro"");")> _
        Public ReadOnly Property perks() As String
            Get
                Return CType(Me("perks"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self setPerk(""specialty_fastreload"");" & vbCrLf & "self setClientDvar(""perk_weapReloadMultiplier"", 0.1);")> _
        Public ReadOnly Property speed() As String
            Get
                Return CType(Me("speed"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("self setClientDvar(""cg_fov"", 80);" & vbCrLf & "self iPrintlnBold(""Hello!"");")> _
        Public ReadOnly Property small() As String
            Get
                Return CType(Me("small"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("g_speed - how fast players run" & vbCrLf & "g_gravity - how fast players fall" & vbCrLf & "jump_height - how high players jump" & vbCrLf & "cg_fov - field of view")> _
        Public ReadOnly Property dvar() As String
            Get
                Return CType(Me("dvar"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Mod_Helper.My.MySettings
            Get
                Return Global.Mod_Helper.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
