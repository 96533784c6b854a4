Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=localhost;user=root;password=;database=ca")>  _
        Public ReadOnly Property Conexion_ca() As String
            Get
                Return CType(Me("Conexion_ca"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=localhost;user=root;password=;database=control_de_accesos")>  _
        Public ReadOnly Property Conexion_control_de_accesos() As String
            Get
                Return CType(Me("Conexion_control_de_accesos"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.11.")>  _
        Public ReadOnly Property Red_EC() As String
            Get
                Return CType(Me("Red_EC"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.10.")>  _
        Public ReadOnly Property Red_LC() As String
            Get
                Return CType(Me("Red_LC"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("B0:22:7A:2C:F0:80,B0:22:7A:2C:EF:E3,B0:22:7A:2D:87:F6,A4:1F:72:87:BC:9B,A4:1F:72:88:CF:8F,A4:1F:72:88:C8:06,,,A4:1F:72:87:BF:08,A4:1F:72:88:BF:B1,A4:1F:72:88:C8:FC,,,,,,f0-92-1c-ef-9d-ef,f0:92:1c:f0:cb:04,F0:92:1C:EC:7F:6F,,A4:1F:72:87:B9:7F,A4:1F:72:88:C8:06,A4:1F:72:88:C8:06,A4:1F:72:88:C8:06")>  _
        Public ReadOnly Property MAC_EC() As String
            Get
                Return CType(Me("MAC_EC"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("b0:22:7a:2d:88:da,b0:22:7a:2d:89:40,b0:22:7a:2d:89:17,b0:22:7a:2d:88:4f,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,")>  _
        Public ReadOnly Property MAC_LC() As String
            Get
                Return CType(Me("MAC_LC"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Control_de_Accesos.My.MySettings
            Get
                Return Global.Control_de_Accesos.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
