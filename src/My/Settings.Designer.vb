Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("R1")>  _
        Public Property Ch1R1Data() As String
            Get
                Return CType(Me("Ch1R1Data"),String)
            End Get
            Set
                Me("Ch1R1Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R2")>  _
        Public Property Ch1R2Data() As String
            Get
                Return CType(Me("Ch1R2Data"),String)
            End Get
            Set
                Me("Ch1R2Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R3")>  _
        Public Property Ch1R3Data() As String
            Get
                Return CType(Me("Ch1R3Data"),String)
            End Get
            Set
                Me("Ch1R3Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R1")>  _
        Public Property Ch2R1Data() As String
            Get
                Return CType(Me("Ch2R1Data"),String)
            End Get
            Set
                Me("Ch2R1Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R2")>  _
        Public Property Ch2R2Data() As String
            Get
                Return CType(Me("Ch2R2Data"),String)
            End Get
            Set
                Me("Ch2R2Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R3")>  _
        Public Property Ch2R3Data() As String
            Get
                Return CType(Me("Ch2R3Data"),String)
            End Get
            Set
                Me("Ch2R3Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R1")>  _
        Public Property Ch3R1Data() As String
            Get
                Return CType(Me("Ch3R1Data"),String)
            End Get
            Set
                Me("Ch3R1Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R2")>  _
        Public Property Ch3R2Data() As String
            Get
                Return CType(Me("Ch3R2Data"),String)
            End Get
            Set
                Me("Ch3R2Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R3")>  _
        Public Property Ch3R3Data() As String
            Get
                Return CType(Me("Ch3R3Data"),String)
            End Get
            Set
                Me("Ch3R3Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R1")>  _
        Public Property Ch4R1Data() As String
            Get
                Return CType(Me("Ch4R1Data"),String)
            End Get
            Set
                Me("Ch4R1Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R2")>  _
        Public Property Ch4R2Data() As String
            Get
                Return CType(Me("Ch4R2Data"),String)
            End Get
            Set
                Me("Ch4R2Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("R3")>  _
        Public Property Ch4R3Data() As String
            Get
                Return CType(Me("Ch4R3Data"),String)
            End Get
            Set
                Me("Ch4R3Data") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoConnectStat() As Boolean
            Get
                Return CType(Me("AutoConnectStat"),Boolean)
            End Get
            Set
                Me("AutoConnectStat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch1Stat() As Boolean
            Get
                Return CType(Me("Ch1Stat"),Boolean)
            End Get
            Set
                Me("Ch1Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch2stat() As Boolean
            Get
                Return CType(Me("Ch2stat"),Boolean)
            End Get
            Set
                Me("Ch2stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch3Stat() As Boolean
            Get
                Return CType(Me("Ch3Stat"),Boolean)
            End Get
            Set
                Me("Ch3Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch4Stat() As Boolean
            Get
                Return CType(Me("Ch4Stat"),Boolean)
            End Get
            Set
                Me("Ch4Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch1R1Stat() As Boolean
            Get
                Return CType(Me("Ch1R1Stat"),Boolean)
            End Get
            Set
                Me("Ch1R1Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")>  _
        Public Property Ch1R2() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("Ch1R2"),Global.System.Windows.Forms.CheckState)
            End Get
            Set
                Me("Ch1R2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch1R3Stat() As Boolean
            Get
                Return CType(Me("Ch1R3Stat"),Boolean)
            End Get
            Set
                Me("Ch1R3Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch2R1Stat() As Boolean
            Get
                Return CType(Me("Ch2R1Stat"),Boolean)
            End Get
            Set
                Me("Ch2R1Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch2R2Stat() As Boolean
            Get
                Return CType(Me("Ch2R2Stat"),Boolean)
            End Get
            Set
                Me("Ch2R2Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch3R3Stat() As Boolean
            Get
                Return CType(Me("Ch3R3Stat"),Boolean)
            End Get
            Set
                Me("Ch3R3Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch3R1Stat() As Boolean
            Get
                Return CType(Me("Ch3R1Stat"),Boolean)
            End Get
            Set
                Me("Ch3R1Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch3R2Stat() As Boolean
            Get
                Return CType(Me("Ch3R2Stat"),Boolean)
            End Get
            Set
                Me("Ch3R2Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch3R3stat1() As Boolean
            Get
                Return CType(Me("Ch3R3stat1"),Boolean)
            End Get
            Set
                Me("Ch3R3stat1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch2R3Stat() As Boolean
            Get
                Return CType(Me("Ch2R3Stat"),Boolean)
            End Get
            Set
                Me("Ch2R3Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch4R1Stat() As Boolean
            Get
                Return CType(Me("Ch4R1Stat"),Boolean)
            End Get
            Set
                Me("Ch4R1Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch4R2Stat() As Boolean
            Get
                Return CType(Me("Ch4R2Stat"),Boolean)
            End Get
            Set
                Me("Ch4R2Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Ch4R3Stat() As Boolean
            Get
                Return CType(Me("Ch4R3Stat"),Boolean)
            End Get
            Set
                Me("Ch4R3Stat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PortName() As String
            Get
                Return CType(Me("PortName"),String)
            End Get
            Set
                Me("PortName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrgmEditorText() As String
            Get
                Return CType(Me("PrgmEditorText"),String)
            End Get
            Set
                Me("PrgmEditorText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DisAtStart() As Boolean
            Get
                Return CType(Me("DisAtStart"),Boolean)
            End Get
            Set
                Me("DisAtStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\WINDOWS\Media\chord.wav")>  _
        Public Property ONSound() As String
            Get
                Return CType(Me("ONSound"),String)
            End Get
            Set
                Me("ONSound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\WINDOWS\Media\tada.wav")>  _
        Public Property OFFSound() As String
            Get
                Return CType(Me("OFFSound"),String)
            End Get
            Set
                Me("OFFSound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DisAtExit() As Boolean
            Get
                Return CType(Me("DisAtExit"),Boolean)
            End Get
            Set
                Me("DisAtExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Checked")>  _
        Public Property OFFAtStart() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("OFFAtStart"),Global.System.Windows.Forms.CheckState)
            End Get
            Set
                Me("OFFAtStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Checked")>  _
        Public Property OFFAtExit() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("OFFAtExit"),Global.System.Windows.Forms.CheckState)
            End Get
            Set
                Me("OFFAtExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\WINDOWS\Media\tada.wav")>  _
        Public Property Music() As String
            Get
                Return CType(Me("Music"),String)
            End Get
            Set
                Me("Music") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SavedPortName() As String
            Get
                Return CType(Me("SavedPortName"),String)
            End Get
            Set
                Me("SavedPortName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoTCP() As Boolean
            Get
                Return CType(Me("AutoTCP"),Boolean)
            End Get
            Set
                Me("AutoTCP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PlayONSoundSave() As Boolean
            Get
                Return CType(Me("PlayONSoundSave"),Boolean)
            End Get
            Set
                Me("PlayONSoundSave") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PlayOFFSoundSave() As Boolean
            Get
                Return CType(Me("PlayOFFSoundSave"),Boolean)
            End Get
            Set
                Me("PlayOFFSoundSave") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DisableONOFFSoundsSave() As Boolean
            Get
                Return CType(Me("DisableONOFFSoundsSave"),Boolean)
            End Get
            Set
                Me("DisableONOFFSoundsSave") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Remote_Outlet.My.MySettings
            Get
                Return Global.Remote_Outlet.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
