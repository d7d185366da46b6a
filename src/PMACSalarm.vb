Imports System.ComponentModel ' Closing Events
Friend Class PMACSalarm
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
        PMACSstartup.DefInstance.Show()
        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Shared m_vb6FormDefInstance As PMACSalarm
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As PMACSalarm
        Get
            ' A disposed form is replaced with a fresh one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' Set only around this New, so the constructor records itself as the default
                ' instance; later direct New calls leave it unchanged.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSalarm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSalarm)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 

    ''' <summary>
    ''' Cancelling the close only hides the form, so DefInstance keeps returning this same instance
    ''' with its grid contents instead of building an empty one.
    ''' </summary>
    Sub PMACSalarm_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        DefInstance.Visible = False ' avoids unload problem with the default form instance
        e.Cancel = True
    End Sub

    Private Sub ButtonClearEventLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearEventLog.Click
        DataGridModules.ClearOperationsDataGrid()
    End Sub

End Class
