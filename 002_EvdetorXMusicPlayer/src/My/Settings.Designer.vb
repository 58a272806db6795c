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
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist1_Name() As String
            Get
                Return CType(Me("Playlist1_Name"),String)
            End Get
            Set
                Me("Playlist1_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist1_Genre() As String
            Get
                Return CType(Me("Playlist1_Genre"),String)
            End Get
            Set
                Me("Playlist1_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Open_Slot() As String
            Get
                Return CType(Me("Open_Slot"),String)
            End Get
            Set
                Me("Open_Slot") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist2_Name() As String
            Get
                Return CType(Me("Playlist2_Name"),String)
            End Get
            Set
                Me("Playlist2_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist2_Genre() As String
            Get
                Return CType(Me("Playlist2_Genre"),String)
            End Get
            Set
                Me("Playlist2_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_1_Valid() As Boolean
            Get
                Return CType(Me("Playlist_1_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_1_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_2_Valid() As Boolean
            Get
                Return CType(Me("Playlist_2_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_2_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist3_Name() As String
            Get
                Return CType(Me("Playlist3_Name"),String)
            End Get
            Set
                Me("Playlist3_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist3_Genre() As String
            Get
                Return CType(Me("Playlist3_Genre"),String)
            End Get
            Set
                Me("Playlist3_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_3_Valid() As Boolean
            Get
                Return CType(Me("Playlist_3_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_3_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist4_Name() As String
            Get
                Return CType(Me("Playlist4_Name"),String)
            End Get
            Set
                Me("Playlist4_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist4_Genre() As String
            Get
                Return CType(Me("Playlist4_Genre"),String)
            End Get
            Set
                Me("Playlist4_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_4_Valid() As Boolean
            Get
                Return CType(Me("Playlist_4_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_4_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist5_Name() As String
            Get
                Return CType(Me("Playlist5_Name"),String)
            End Get
            Set
                Me("Playlist5_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist5_Genre() As String
            Get
                Return CType(Me("Playlist5_Genre"),String)
            End Get
            Set
                Me("Playlist5_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_5_Valid() As Boolean
            Get
                Return CType(Me("Playlist_5_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_5_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist6_Name() As String
            Get
                Return CType(Me("Playlist6_Name"),String)
            End Get
            Set
                Me("Playlist6_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist6_Genre() As String
            Get
                Return CType(Me("Playlist6_Genre"),String)
            End Get
            Set
                Me("Playlist6_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_6_Valid() As Boolean
            Get
                Return CType(Me("Playlist_6_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_6_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist7_Name() As String
            Get
                Return CType(Me("Playlist7_Name"),String)
            End Get
            Set
                Me("Playlist7_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist7_Genre() As String
            Get
                Return CType(Me("Playlist7_Genre"),String)
            End Get
            Set
                Me("Playlist7_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_7_Valid() As Boolean
            Get
                Return CType(Me("Playlist_7_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_7_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist8_Name() As String
            Get
                Return CType(Me("Playlist8_Name"),String)
            End Get
            Set
                Me("Playlist8_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist8_Genre() As String
            Get
                Return CType(Me("Playlist8_Genre"),String)
            End Get
            Set
                Me("Playlist8_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_8_Valid() As Boolean
            Get
                Return CType(Me("Playlist_8_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_8_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist9_Name() As String
            Get
                Return CType(Me("Playlist9_Name"),String)
            End Get
            Set
                Me("Playlist9_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist9_Genre() As String
            Get
                Return CType(Me("Playlist9_Genre"),String)
            End Get
            Set
                Me("Playlist9_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_9_Valid() As Boolean
            Get
                Return CType(Me("Playlist_9_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_9_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist10_Name() As String
            Get
                Return CType(Me("Playlist10_Name"),String)
            End Get
            Set
                Me("Playlist10_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist10_Genre() As String
            Get
                Return CType(Me("Playlist10_Genre"),String)
            End Get
            Set
                Me("Playlist10_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_10_Valid() As Boolean
            Get
                Return CType(Me("Playlist_10_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_10_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist11_Name() As String
            Get
                Return CType(Me("Playlist11_Name"),String)
            End Get
            Set
                Me("Playlist11_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist11_Genre() As String
            Get
                Return CType(Me("Playlist11_Genre"),String)
            End Get
            Set
                Me("Playlist11_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_11_Valid() As Boolean
            Get
                Return CType(Me("Playlist_11_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_11_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist12_Name() As String
            Get
                Return CType(Me("Playlist12_Name"),String)
            End Get
            Set
                Me("Playlist12_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist12_Genre() As String
            Get
                Return CType(Me("Playlist12_Genre"),String)
            End Get
            Set
                Me("Playlist12_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_12_Valid() As Boolean
            Get
                Return CType(Me("Playlist_12_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_12_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist13_Name() As String
            Get
                Return CType(Me("Playlist13_Name"),String)
            End Get
            Set
                Me("Playlist13_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist13_Genre() As String
            Get
                Return CType(Me("Playlist13_Genre"),String)
            End Get
            Set
                Me("Playlist13_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_13_Valid() As Boolean
            Get
                Return CType(Me("Playlist_13_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_13_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist14_Name() As String
            Get
                Return CType(Me("Playlist14_Name"),String)
            End Get
            Set
                Me("Playlist14_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist14_Genre() As String
            Get
                Return CType(Me("Playlist14_Genre"),String)
            End Get
            Set
                Me("Playlist14_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_14_Valid() As Boolean
            Get
                Return CType(Me("Playlist_14_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_14_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist15_Name() As String
            Get
                Return CType(Me("Playlist15_Name"),String)
            End Get
            Set
                Me("Playlist15_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist15_Genre() As String
            Get
                Return CType(Me("Playlist15_Genre"),String)
            End Get
            Set
                Me("Playlist15_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_15_Valid() As Boolean
            Get
                Return CType(Me("Playlist_15_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_15_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist16_Name() As String
            Get
                Return CType(Me("Playlist16_Name"),String)
            End Get
            Set
                Me("Playlist16_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist16_Genre() As String
            Get
                Return CType(Me("Playlist16_Genre"),String)
            End Get
            Set
                Me("Playlist16_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_16_Valid() As Boolean
            Get
                Return CType(Me("Playlist_16_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_16_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist17_Name() As String
            Get
                Return CType(Me("Playlist17_Name"),String)
            End Get
            Set
                Me("Playlist17_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist17_Genre() As String
            Get
                Return CType(Me("Playlist17_Genre"),String)
            End Get
            Set
                Me("Playlist17_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_17_Valid() As Boolean
            Get
                Return CType(Me("Playlist_17_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_17_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist18_Name() As String
            Get
                Return CType(Me("Playlist18_Name"),String)
            End Get
            Set
                Me("Playlist18_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist18_Genre() As String
            Get
                Return CType(Me("Playlist18_Genre"),String)
            End Get
            Set
                Me("Playlist18_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_18_Valid() As Boolean
            Get
                Return CType(Me("Playlist_18_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_18_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist19_Name() As String
            Get
                Return CType(Me("Playlist19_Name"),String)
            End Get
            Set
                Me("Playlist19_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist19_Genre() As String
            Get
                Return CType(Me("Playlist19_Genre"),String)
            End Get
            Set
                Me("Playlist19_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_19_Valid() As Boolean
            Get
                Return CType(Me("Playlist_19_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_19_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist20_Name() As String
            Get
                Return CType(Me("Playlist20_Name"),String)
            End Get
            Set
                Me("Playlist20_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist20_Genre() As String
            Get
                Return CType(Me("Playlist20_Genre"),String)
            End Get
            Set
                Me("Playlist20_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_20_Valid() As Boolean
            Get
                Return CType(Me("Playlist_20_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_20_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist21_Name() As String
            Get
                Return CType(Me("Playlist21_Name"),String)
            End Get
            Set
                Me("Playlist21_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist21_Genre() As String
            Get
                Return CType(Me("Playlist21_Genre"),String)
            End Get
            Set
                Me("Playlist21_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_21_Valid() As Boolean
            Get
                Return CType(Me("Playlist_21_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_21_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist22_Name() As String
            Get
                Return CType(Me("Playlist22_Name"),String)
            End Get
            Set
                Me("Playlist22_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist22_Genre() As String
            Get
                Return CType(Me("Playlist22_Genre"),String)
            End Get
            Set
                Me("Playlist22_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_22_Valid() As Boolean
            Get
                Return CType(Me("Playlist_22_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_22_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist23_Name() As String
            Get
                Return CType(Me("Playlist23_Name"),String)
            End Get
            Set
                Me("Playlist23_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist23_Genre() As String
            Get
                Return CType(Me("Playlist23_Genre"),String)
            End Get
            Set
                Me("Playlist23_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_23_Valid() As Boolean
            Get
                Return CType(Me("Playlist_23_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_23_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist24_Name() As String
            Get
                Return CType(Me("Playlist24_Name"),String)
            End Get
            Set
                Me("Playlist24_Name") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Playlist24_Genre() As String
            Get
                Return CType(Me("Playlist24_Genre"),String)
            End Get
            Set
                Me("Playlist24_Genre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Playlist_24_Valid() As Boolean
            Get
                Return CType(Me("Playlist_24_Valid"),Boolean)
            End Get
            Set
                Me("Playlist_24_Valid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Classic_Silver() As Boolean
            Get
                Return CType(Me("Classic_Silver"),Boolean)
            End Get
            Set
                Me("Classic_Silver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Default_Black() As Boolean
            Get
                Return CType(Me("Default_Black"),Boolean)
            End Get
            Set
                Me("Default_Black") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property aqua_blue() As Boolean
            Get
                Return CType(Me("aqua_blue"),Boolean)
            End Get
            Set
                Me("aqua_blue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Pacific_red() As Boolean
            Get
                Return CType(Me("Pacific_red"),Boolean)
            End Get
            Set
                Me("Pacific_red") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property currently_selected() As Integer
            Get
                Return CType(Me("currently_selected"),Integer)
            End Get
            Set
                Me("currently_selected") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Evdetor_X_Registered() As Boolean
            Get
                Return CType(Me("Evdetor_X_Registered"),Boolean)
            End Get
            Set
                Me("Evdetor_X_Registered") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Notification_box() As Boolean
            Get
                Return CType(Me("Notification_box"),Boolean)
            End Get
            Set
                Me("Notification_box") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Search_engine_google() As Boolean
            Get
                Return CType(Me("Search_engine_google"),Boolean)
            End Get
            Set
                Me("Search_engine_google") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property search_engine_youtube() As Boolean
            Get
                Return CType(Me("search_engine_youtube"),Boolean)
            End Get
            Set
                Me("search_engine_youtube") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property volume() As Integer
            Get
                Return CType(Me("volume"),Integer)
            End Get
            Set
                Me("volume") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Show_cover() As Boolean
            Get
                Return CType(Me("Show_cover"),Boolean)
            End Get
            Set
                Me("Show_cover") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Username() As String
            Get
                Return CType(Me("Username"),String)
            End Get
            Set
                Me("Username") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Show_User_profife() As Boolean
            Get
                Return CType(Me("Show_User_profife"),Boolean)
            End Get
            Set
                Me("Show_User_profife") = value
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
        Friend ReadOnly Property Settings() As Global.Evdetor_X_Music_Player.My.MySettings
            Get
                Return Global.Evdetor_X_Music_Player.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
