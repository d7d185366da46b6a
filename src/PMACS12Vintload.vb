' Partial Windows Forms class that declares this form's controls and maintains a shared default
' instance. The constructor may register the new object as that default, then builds the controls
' and shows the PMACSstartup default form. Dispose releases the designer's component container
' before the base form cleans up.
Option Strict Off
Option Explicit On

Partial Friend Class PMACS12Vintload
    Inherits System.Windows.Forms.Form
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents Int12VBusPower As System.Windows.Forms.Label
    Friend WithEvents mnuDefault As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents V48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Load_12IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents _IntLoad12Close_6 As System.Windows.Forms.Button
    Public WithEvents _IntLoad12Send_6 As System.Windows.Forms.Button
    Friend WithEvents GotIntLoadDataDisplay As System.Windows.Forms.Label
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        ' Only an instance created while no default exists can become the default, so later
        ' instances leave it unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            ' While this shared flag is True, the object under construction becomes the default
            ' unconditionally.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If the executing assembly has no entry point, the comparison throws and the
                ' empty Catch swallows it, so the default stays Nothing.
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
        ' Every construction of this form displays the startup form's default instance after this
        ' form's controls are built.
        PMACSstartup.DefInstance.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are disposed only on an explicit Dispose (Disposing True), but the base call
        ' below runs in both cases.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
#Region "Upgrade Support "
    ''' <summary>
    ''' Shared, so one default instance and flag serve every PMACS12Vintload object.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As PMACS12Vintload
    Private Shared m_InitializingDefInstance As Boolean
#End Region
End Class
