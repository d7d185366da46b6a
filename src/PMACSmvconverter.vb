''' <summary>
''' Windows Forms form that keeps one shared default instance, created on first access to
''' DefInstance or taken from the first matching construction, and whose constructor builds its
''' controls and then shows the default instance of PMACSstartup.
''' </summary>
Friend Class PMACSmvconverter
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As PMACSmvconverter
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PMACSmvconverter
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag tells the constructor to register the new object as the default
                ' instance itself.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSmvconverter()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As PMACSmvconverter)
            m_vb6FormDefInstance = value
        End Set
    End Property
#End Region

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

        ' Every construction of this form shows the startup form.
        PMACSstartup.DefInstance.Show()

    End Sub
End Class
