Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user's settings, kept per user and saved when the application shuts down
    ''' (MyApplication sets SaveMySettingsOnExit).
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean
        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If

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

        ''' <summary>The serial port last chosen in frmCOM.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property COMName() As String
            Get
                Return CType(Me("COMName"), String)
            End Get
            Set(value As String)
                Me("COMName") = value
            End Set
        End Property

        ''' <summary>Index into frmCOM's baud rates 9600, 19200, 38400, 57600.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property BaudrateIndex() As Integer
            Get
                Return CType(Me("BaudrateIndex"), Integer)
            End Get
            Set(value As Integer)
                Me("BaudrateIndex") = value
            End Set
        End Property

        ''' <summary>Index into frmCOM's modes: 0 RTU, 1 ASCII.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property TransferModusIndex() As Integer
            Get
                Return CType(Me("TransferModusIndex"), Integer)
            End Get
            Set(value As Integer)
                Me("TransferModusIndex") = value
            End Set
        End Property

        ''' <summary>The Modbus address (1 to 247), bound to frmCOM's nudModbusAddr.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property addrModb() As Integer
            Get
                Return CType(Me("addrModb"), Integer)
            End Get
            Set(value As Integer)
                Me("addrModb") = value
            End Set
        End Property

        ''' <summary>
        ''' The password frmPassword asks for before the base ID may be changed. The person running
        ''' the program sets it (user.config); the program ships none, and while it is empty
        ''' frmPassword refuses.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BaseIDPassword() As String
            Get
                Return CType(Me("BaseIDPassword"), String)
            End Get
            Set(value As String)
                Me("BaseIDPassword") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.PelsaFen.My.MySettings
            Get
                Return Global.PelsaFen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
