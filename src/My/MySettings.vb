' Exposes the application's saved per-user settings as typed properties and ties saving them to
' application shutdown. One synchronized MySettings instance is created when the type initializes
' and is handed out through Default, and My.Settings simply returns that property. In Windows
' Forms builds, the first read of Default attaches AutoSaveSettings to My.Application.Shutdown, so
' the settings are written at exit when SaveMySettingsOnExit is set. Each property reads and
' writes the base class's keyed store under its own name. SoundOutput is a string and the other
' properties are unsigned integers.
Namespace My

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0")> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the instance so that reads and writes from several threads are
        ''' serialized. Every caller of Default shares this one object, so a change made anywhere is
        ''' seen everywhere and is included in the next Save.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        ''' <summary>
        ''' Records whether the Shutdown handler is already attached, so the auto-save handler is
        ''' added only once per process.
        ''' </summary>
        Private Shared addedHandler As Boolean

        ''' <summary>
        ''' Dedicated lock target for attaching the handler, kept private so no other code can lock
        ''' on it.
        ''' </summary>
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
                ' Double-checked locking: the outer test skips the lock on every call after the
                ' first, and the inner test stops two threads that both passed the outer test from
                ' adding the handler twice, which would save twice at exit.
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            ' The flag is set only after AddHandler succeeds, so a failed attach
                            ' is retried on the next read.
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SoundOutput() As String
            Get
                ' Values are looked up by the literal key "SoundOutput", which must match the
                ' property name for the base class to find the setting. Because the setting is
                ' user-scoped, Save writes it per user, and it starts as the empty string given by
                ' the default attribute.
                Return CType(Me("SoundOutput"), String)
            End Get
            Set(ByVal value As String)
                Me("SoundOutput") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property LastVolume() As UInteger
            Get
                ' The default attribute's text "100" is converted to UInteger, so the first read
                ' before anything is saved returns 100. Negative values can't be stored.
                Return CType(Me("LastVolume"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("LastVolume") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property AudioOut() As UInteger
            Get
                ' Unlike LastVolume, this setting declares no default value attribute. The same
                ' applies to the five settings that follow.
                Return CType(Me("AudioOut"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("AudioOut") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property SoundDriver() As UInteger
            Get
                Return CType(Me("SoundDriver"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("SoundDriver") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property Postprocessing() As UInteger
            Get
                Return CType(Me("Postprocessing"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("Postprocessing") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property Ratio() As UInteger
            Get
                Return CType(Me("Ratio"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("Ratio") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property Deinterlacing() As UInteger
            Get
                Return CType(Me("Deinterlacing"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("Deinterlacing") = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property Language() As UInteger
            Get
                Return CType(Me("Language"), UInteger)
            End Get
            Set(ByVal value As UInteger)
                Me("Language") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' HideModuleName lets callers write My.Settings without naming MySettingsProperty.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As My.MySettings
            Get
                ' Goes through Default rather than the field, so the first use of My.Settings also
                ' attaches the shutdown auto-save handler.
                Return My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
