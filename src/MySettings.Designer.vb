Option Strict On
Option Explicit On



Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    Private Shared m_Default As MySettings
    
    Private Shared m_SyncObject As Object = New Object
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            If m_Default Is Nothing Then
                Global.System.Threading.Monitor.Enter(m_SyncObject)
                Try
                    If m_Default Is Nothing Then
                        m_Default = New MySettings()
                    End If
                Finally
                    Global.System.Threading.Monitor.Exit(m_SyncObject)
                End Try
            End If
            Return m_Default
        End Get
    End Property
End Class
