Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        'Saved when My.Application shuts down, if SaveMySettingsOnExit is set.
        Private Shared addedHandler As Boolean
        
        Private Shared addedHandlerLockObject As New Object
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property notify() As Boolean
            Get
                Return CType(Me("notify"),Boolean)
            End Get
            Set
                Me("notify") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("false")>  _
        Public Property warnung() As String
            Get
                Return CType(Me("warnung"),String)
            End Get
            Set
                Me("warnung") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property warnungvalue() As Integer
            Get
                Return CType(Me("warnungvalue"),Integer)
            End Get
            Set
                Me("warnungvalue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("false")>  _
        Public Property gadgettopmost() As String
            Get
                Return CType(Me("gadgettopmost"),String)
            End Get
            Set
                Me("gadgettopmost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("false")>  _
        Public Property close() As String
            Get
                Return CType(Me("close"),String)
            End Get
            Set
                Me("close") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("600000")>  _
        Public Property interval() As Integer
            Get
                Return CType(Me("interval"),Integer)
            End Get
            Set
                Me("interval") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("normal")>  _
        Public Property start() As String
            Get
                Return CType(Me("start"),String)
            End Get
            Set
                Me("start") = value
            End Set
        End Property
    End Class
End Namespace
