Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            Global.GaltaVio.My.MySettings.Default.Save()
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowGlobalStatus() As Boolean
            Get
                Return CType(Me("ShowGlobalStatus"),Boolean)
            End Get
            Set
                Me("ShowGlobalStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowLargeIcons() As Boolean
            Get
                Return CType(Me("ShowLargeIcons"),Boolean)
            End Get
            Set
                Me("ShowLargeIcons") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideLogo() As Boolean
            Get
                Return CType(Me("HideLogo"),Boolean)
            End Get
            Set
                Me("HideLogo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property StatusPanel_Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("StatusPanel_Location"),Global.System.Drawing.Point)
            End Get
            Set
                Me("StatusPanel_Location") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property StatusPanel_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("StatusPanel_Size"),Global.System.Drawing.Size)
            End Get
            Set
                Me("StatusPanel_Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StatusPanel_Show() As Boolean
            Get
                Return CType(Me("StatusPanel_Show"),Boolean)
            End Get
            Set
                Me("StatusPanel_Show") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("light")>  _
        Public Property StatusPanel_Colour() As String
            Get
                Return CType(Me("StatusPanel_Colour"),String)
            End Get
            Set
                Me("StatusPanel_Colour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("status")>  _
        Public Property StatusPanel_GroupBy() As String
            Get
                Return CType(Me("StatusPanel_GroupBy"),String)
            End Get
            Set
                Me("StatusPanel_GroupBy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("32x32")>  _
        Public Property StatusPanel_IconSize() As String
            Get
                Return CType(Me("StatusPanel_IconSize"),String)
            End Get
            Set
                Me("StatusPanel_IconSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StatusPanel_ShowItemCounts() As Boolean
            Get
                Return CType(Me("StatusPanel_ShowItemCounts"),Boolean)
            End Get
            Set
                Me("StatusPanel_ShowItemCounts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StatusPanel_SortByStatus() As Boolean
            Get
                Return CType(Me("StatusPanel_SortByStatus"),Boolean)
            End Get
            Set
                Me("StatusPanel_SortByStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ArmedPanel_Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("ArmedPanel_Location"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ArmedPanel_Location") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ArmedPanel_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("ArmedPanel_Size"),Global.System.Drawing.Size)
            End Get
            Set
                Me("ArmedPanel_Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ArmedPanel_Show() As Boolean
            Get
                Return CType(Me("ArmedPanel_Show"),Boolean)
            End Get
            Set
                Me("ArmedPanel_Show") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("light")>  _
        Public Property ArmedPanel_Colour() As String
            Get
                Return CType(Me("ArmedPanel_Colour"),String)
            End Get
            Set
                Me("ArmedPanel_Colour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("status")>  _
        Public Property ArmedPanel_GroupBy() As String
            Get
                Return CType(Me("ArmedPanel_GroupBy"),String)
            End Get
            Set
                Me("ArmedPanel_GroupBy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("32x32")>  _
        Public Property ArmedPanel_IconSize() As String
            Get
                Return CType(Me("ArmedPanel_IconSize"),String)
            End Get
            Set
                Me("ArmedPanel_IconSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ArmedPanel_ShowItemCounts() As Boolean
            Get
                Return CType(Me("ArmedPanel_ShowItemCounts"),Boolean)
            End Get
            Set
                Me("ArmedPanel_ShowItemCounts") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ArmedPanel_SortByStatus() As Boolean
            Get
                Return CType(Me("ArmedPanel_SortByStatus"),Boolean)
            End Get
            Set
                Me("ArmedPanel_SortByStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property LorvaFen_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("LorvaFen_Size"),Global.System.Drawing.Size)
            End Get
            Set
                Me("LorvaFen_Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property LorvaFen_Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("LorvaFen_Location"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LorvaFen_Location") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property LorvaFen_State() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("LorvaFen_State"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("LorvaFen_State") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Maps_Show() As Boolean
            Get
                Return CType(Me("Maps_Show"),Boolean)
            End Get
            Set
                Me("Maps_Show") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property Maps_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("Maps_Size"),Global.System.Drawing.Size)
            End Get
            Set
                Me("Maps_Size") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property Maps_Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("Maps_Location"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Maps_Location") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EmbeddedMaps_Show() As Boolean
            Get
                Return CType(Me("EmbeddedMaps_Show"),Boolean)
            End Get
            Set
                Me("EmbeddedMaps_Show") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property Maps_State() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("Maps_State"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("Maps_State") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property StatusPanel_State() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("StatusPanel_State"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("StatusPanel_State") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property ArmedPanel_State() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("ArmedPanel_State"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("ArmedPanel_State") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(".")>  _
        Public Property DBLocation() As String
            Get
                Return CType(Me("DBLocation"),String)
            End Get
            Set
                Me("DBLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Admin")>  _
        Public Property LastLogonUsername() As String
            Get
                Return CType(Me("LastLogonUsername"),String)
            End Get
            Set
                Me("LastLogonUsername") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ProgramServiceState() As Boolean
            Get
                Return CType(Me("ProgramServiceState"),Boolean)
            End Get
            Set
                Me("ProgramServiceState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowPing() As Boolean
            Get
                Return CType(Me("ShowPing"),Boolean)
            End Get
            Set
                Me("ShowPing") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowAdvancedView() As Boolean
            Get
                Return CType(Me("ShowAdvancedView"),Boolean)
            End Get
            Set
                Me("ShowAdvancedView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Maps_ShowHomeLocation() As Boolean
            Get
                Return CType(Me("Maps_ShowHomeLocation"),Boolean)
            End Get
            Set
                Me("Maps_ShowHomeLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Maps_ShowAllUnits() As Boolean
            Get
                Return CType(Me("Maps_ShowAllUnits"),Boolean)
            End Get
            Set
                Me("Maps_ShowAllUnits") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Maps_ShowExceptionsOnly() As Boolean
            Get
                Return CType(Me("Maps_ShowExceptionsOnly"),Boolean)
            End Get
            Set
                Me("Maps_ShowExceptionsOnly") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AlertCriticalSoundOn() As Boolean
            Get
                Return CType(Me("AlertCriticalSoundOn"),Boolean)
            End Get
            Set
                Me("AlertCriticalSoundOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AlertCriticalPopupOn() As Boolean
            Get
                Return CType(Me("AlertCriticalPopupOn"),Boolean)
            End Get
            Set
                Me("AlertCriticalPopupOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Windows\Media\Chord.wav")>  _
        Public Property AlertCriticalSound() As String
            Get
                Return CType(Me("AlertCriticalSound"),String)
            End Get
            Set
                Me("AlertCriticalSound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AlertWarningSoundOn() As Boolean
            Get
                Return CType(Me("AlertWarningSoundOn"),Boolean)
            End Get
            Set
                Me("AlertWarningSoundOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AlertWarningPopupOn() As Boolean
            Get
                Return CType(Me("AlertWarningPopupOn"),Boolean)
            End Get
            Set
                Me("AlertWarningPopupOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Windows\Media\Notify.wav")>  _
        Public Property AlertWarningSound() As String
            Get
                Return CType(Me("AlertWarningSound"),String)
            End Get
            Set
                Me("AlertWarningSound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StopStartWithProgram() As Boolean
            Get
                Return CType(Me("StopStartWithProgram"),Boolean)
            End Get
            Set
                Me("StopStartWithProgram") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("24h")>  _
        Public Property LatestAlertsRange() As String
            Get
                Return CType(Me("LatestAlertsRange"),String)
            End Get
            Set
                Me("LatestAlertsRange") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlertCriticalVoiceOn() As Boolean
            Get
                Return CType(Me("AlertCriticalVoiceOn"),Boolean)
            End Get
            Set
                Me("AlertCriticalVoiceOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlertWarningVoiceOn() As Boolean
            Get
                Return CType(Me("AlertWarningVoiceOn"),Boolean)
            End Get
            Set
                Me("AlertWarningVoiceOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultManufacturer() As String
            Get
                Return CType(Me("DefaultManufacturer"),String)
            End Get
            Set
                Me("DefaultManufacturer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LORVAFEN")>  _
        Public Property DBName() As String
            Get
                Return CType(Me("DBName"),String)
            End Get
            Set
                Me("DBName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowSearch() As Boolean
            Get
                Return CType(Me("ShowSearch"),Boolean)
            End Get
            Set
                Me("ShowSearch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SettingsCopiedFromRegistry() As Boolean
            Get
                Return CType(Me("SettingsCopiedFromRegistry"),Boolean)
            End Get
            Set
                Me("SettingsCopiedFromRegistry") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImageCheck_ImagesPath() As String
            Get
                Return CType(Me("ImageCheck_ImagesPath"),String)
            End Get
            Set
                Me("ImageCheck_ImagesPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1433")>  _
        Public Property DBPort() As Integer
            Get
                Return CType(Me("DBPort"),Integer)
            End Get
            Set
                Me("DBPort") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DBPortCopiedFromRegistry() As Boolean
            Get
                Return CType(Me("DBPortCopiedFromRegistry"),Boolean)
            End Get
            Set
                Me("DBPortCopiedFromRegistry") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DateFormat() As Integer
            Get
                Return CType(Me("DateFormat"),Integer)
            End Get
            Set
                Me("DateFormat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowSearchAtTop() As Boolean
            Get
                Return CType(Me("ShowSearchAtTop"),Boolean)
            End Get
            Set
                Me("ShowSearchAtTop") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MustUpgrade() As Boolean
            Get
                Return CType(Me("MustUpgrade"),Boolean)
            End Get
            Set
                Me("MustUpgrade") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OEMSplashLogo() As String
            Get
                Return CType(Me("OEMSplashLogo"),String)
            End Get
            Set
                Me("OEMSplashLogo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OEMSplashLogo_IsDark() As Boolean
            Get
                Return CType(Me("OEMSplashLogo_IsDark"),Boolean)
            End Get
            Set
                Me("OEMSplashLogo_IsDark") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastLogonPassword() As String
            Get
                Return CType(Me("LastLogonPassword"),String)
            End Get
            Set
                Me("LastLogonPassword") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastLogonPasswordSaved() As Boolean
            Get
                Return CType(Me("LastLogonPasswordSaved"),Boolean)
            End Get
            Set
                Me("LastLogonPasswordSaved") = value
            End Set
        End Property
    End Class
End Namespace

<Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Friend Module MySettingsModule
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
    Friend ReadOnly Property Settings() As Global.GaltaVio.My.MySettings
        Get
            Return Global.GaltaVio.My.MySettings.Default
        End Get
    End Property
End Module
