' Partial form class that keeps the controls, menu items and thread fields for this window, and
' tracks one shared default instance. The constructor decides whether the new object becomes that
' default instance, builds the controls, and then attaches itself as an MDI child of the
' PMACSstartup default instance. Dispose releases the designer component container before base
' cleanup.
Option Strict Off
Option Explicit On
Partial Friend Class PMACSmain
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public ToolTip1 As System.Windows.Forms.ToolTip

    Public MainMenu1 As System.Windows.Forms.MainMenu

    Public threadLoadData As System.Threading.Thread
    Public threadGfMeasure As System.Threading.Thread

    ''' <summary>
    ''' Set at most once: later constructions leave it unchanged because the constructor only
    ''' assigns it while it is still Nothing.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As PMACSmain
    ''' <summary>
    ''' When True, the constructor adopts the instance being built without the entry-point check; no
    ''' shown code sets it.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing for an assembly with no entry point, so reading
                ' DeclaringType would throw; the empty Catch lets construction continue without
                ' setting a default instance.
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
        ' This runs after InitializeComponent, so the controls already exist when the form is
        ' attached. The assignment throws unless PMACSstartup's instance is an MDI container.
        Me.MdiParent = PMACSstartup.DefInstance
        PMACSstartup.DefInstance.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False on a finalizer call, so the managed component container is only
        ' released on an explicit Dispose.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents HelpClose As System.Windows.Forms.Button
    Public WithEvents HelpContent As System.Windows.Forms.Label
    Public WithEvents HelpContext As System.Windows.Forms.GroupBox
    Public WithEvents EngSensor As System.Windows.Forms.RadioButton
    Public WithEvents close_Renamed As System.Windows.Forms.Button
    Public WithEvents confirm As System.Windows.Forms.Button
    Public WithEvents IntLoad5 As System.Windows.Forms.RadioButton
    Public WithEvents IntLoad12 As System.Windows.Forms.RadioButton
    Public WithEvents IntLoad48 As System.Windows.Forms.RadioButton
    Public WithEvents ExtLoad As System.Windows.Forms.RadioButton
    Public WithEvents OpenSciNode As System.Windows.Forms.GroupBox
    Public WithEvents SciNode As System.Windows.Forms.Panel
    Public WithEvents LabelScience As System.Windows.Forms.Label
    Public WithEvents LabelShore As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents mnuTopic As System.Windows.Forms.MenuItem
    Public WithEvents mnuWhat As System.Windows.Forms.MenuItem
    Public WithEvents mnuAboutMars As System.Windows.Forms.MenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAboutPMACS As System.Windows.Forms.MenuItem
    Friend WithEvents DataGridDumHeaderFirstLine As System.Windows.Forms.DataGrid
    Friend WithEvents CheckBoxAutoBottom As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridDumHeaderFirstLine2 As System.Windows.Forms.DataGrid

#End Region 
End Class
