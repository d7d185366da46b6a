' Keeps one shared default instance of the form and creates a new one whenever none is held or the
' held one has been disposed.
Option Strict Off
Option Explicit On
Partial Friend Class PMACSengsensor
    Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
    Public Shared Property DefInstance() As PMACSengsensor
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is true only while the constructor runs for this instance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSengsensor()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSengsensor)
            ' Assigning Nothing makes the next read build a new form.
            m_vb6FormDefInstance = Value
        End Set
    End Property


#End Region


#Region "Windows Form Designer generated code "

#End Region

End Class
