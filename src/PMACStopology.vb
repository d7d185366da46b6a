Friend Class PMACStopology
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        ' This runs on every construction, so each time DefInstance rebuilds a disposed form the
        ' startup window is shown again.
        PMACSstartup.DefInstance.Show()
	End Sub

	Private Shared m_vb6FormDefInstance As PMACStopology
	Private Shared m_InitializingDefInstance As Boolean
	'UPGRADE_ISSUE: Warning: Windows Class Initialization can cause unexpected problems in the Constructor()
    Public Shared Property DefInstance() As PMACStopology
        Get
            ' A disposed form is rebuilt rather than reused.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag makes the constructor record itself as the default instance before
                ' InitializeComponent runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACStopology
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACStopology)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 
End Class
