Partial Friend Class PMACSextload
    Inherits System.Windows.Forms.Form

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
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
#Region "Windows Form Designer generated code "
    Public WithEvents _LoadILimit48_7 As System.Windows.Forms.TextBox
    Public WithEvents _LoadILimit400_7 As System.Windows.Forms.TextBox
    Public WithEvents _LoadSwitchClose_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_400_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSwitchClose_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_48_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadHigh_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadMedium_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadLow_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadPriority_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSend_7 As System.Windows.Forms.Button
    Public WithEvents _LoadClose_7 As System.Windows.Forms.Button
    Public WithEvents _LoadID400_7 As System.Windows.Forms.TextBox
    Public WithEvents _LoadDeadfaceOpen_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_400_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_400_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadDeadfaceOpen_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_48_7 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_48_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadID48_7 As System.Windows.Forms.TextBox
    Public WithEvents _A1_7 As System.Windows.Forms.Label
    Public WithEvents _I_limit1_7 As System.Windows.Forms.Label
    Public WithEvents _I_limit_7 As System.Windows.Forms.Label
    Public WithEvents _Load_48_7 As System.Windows.Forms.Label
    Public WithEvents _Load_400_7 As System.Windows.Forms.Label
    Public WithEvents _A11_7 As System.Windows.Forms.Label
    Public WithEvents _LoadPrior_7 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel400_7 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel48_7 As System.Windows.Forms.Label
    Public WithEvents _LoadConfig_7 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadILimit48_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadILimit400_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadSwitchClose_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_400_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSwitchClose_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_48_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadHigh_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadMedium_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadLow_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadPriority_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSend_6 As System.Windows.Forms.Button
    Public WithEvents _LoadClose_6 As System.Windows.Forms.Button
    Public WithEvents _LoadID400_6 As System.Windows.Forms.TextBox
    Public WithEvents _LoadDeadfaceOpen_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_400_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_400_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadDeadfaceOpen_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadfaceClose_48_6 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadDeadface_48_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadID48_6 As System.Windows.Forms.TextBox
    Public WithEvents _A1_6 As System.Windows.Forms.Label
    Public WithEvents _I_limit1_6 As System.Windows.Forms.Label
    Public WithEvents _I_limit_6 As System.Windows.Forms.Label
    Public WithEvents _Load_48_6 As System.Windows.Forms.Label
    Public WithEvents _Load_400_6 As System.Windows.Forms.Label
    Public WithEvents _A11_6 As System.Windows.Forms.Label
    Public WithEvents _LoadPrior_6 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel400_6 As System.Windows.Forms.Label
    Public WithEvents _LoadIDLabel48_6 As System.Windows.Forms.Label
    Public WithEvents _LoadConfig_6 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadILimit48_5 As System.Windows.Forms.TextBox
    Public WithEvents _LoadILimit400_5 As System.Windows.Forms.TextBox
    Public WithEvents _LoadSwitchClose_400_5 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitchOpen_400_5 As System.Windows.Forms.RadioButton
    Public WithEvents _LoadSwitch_400_5 As System.Windows.Forms.GroupBox
    Public WithEvents _LoadSwitchClose_48_5 As System.Windows.Forms.RadioButton
#End Region
End Class
