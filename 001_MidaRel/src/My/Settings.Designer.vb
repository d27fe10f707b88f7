Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0"&Global.Microsoft.VisualBasic.ChrW(46)&"0"),  _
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
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsDescriptionAttribute("Location of dictionary database file"),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ProgramFiles")>  _
        Public Property StorageLocation() As enmDatabaseLocations
            Get
                Return CType(Me("StorageLocation"),enmDatabaseLocations)
            End Get
            Set
                Me("StorageLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsDescriptionAttribute("User-defined location for dictionary databes used when StorageLocation is UserD"& _ 
            "efined"),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StorageUserDefinedLocation() As String
            Get
                Return CType(Me("StorageUserDefinedLocation"),String)
            End Get
            Set
                Me("StorageUserDefinedLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.SettingsDescriptionAttribute("Only for testing, do not use at runtime!"),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source =""|DataDirectory|\App_Data\MidaRel.sdf""")>  _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"),String)
            End Get
            Set
                Me("ConnectionString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsDescriptionAttribute("Version of application that created this settings. User for settings upgrades.")>  _
        Public Property AppVersion() As Global.System.Version
            Get
                Return CType(Me("AppVersion"),Global.System.Version)
            End Get
            Set
                Me("AppVersion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SettingsDescriptionAttribute("Location of icon files"),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ProgramFiles")>  _
        Public Property IconLocation() As enmDatabaseLocations
            Get
                Return CType(Me("IconLocation"),enmDatabaseLocations)
            End Get
            Set
                Me("IconLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IconUserDefinedLocation() As String
            Get
                Return CType(Me("IconUserDefinedLocation"),String)
            End Get
            Set
                Me("IconUserDefinedLocation") = value
            End Set
        End Property
        
        Private Sub MySettings_PropertyChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
            If e.PropertyName = "StorageLocation" OrElse e.PropertyName = "StorageUserDefinedLocation" Then ConnectionString = Misc.ConnectionString()
        End Sub
        
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            ConnectionString = Misc.ConnectionString()
        End Sub
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MidaRel.My.MySettings
            Get
                Return Global.MidaRel.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
