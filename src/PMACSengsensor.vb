' A form class with text boxes and labels for dry, wet and relative humidity readings, and a
' VB6-style shared default instance. The constructor may record itself as that instance, then
' builds the controls and shows the default instance of PMACSstartup. Dispose releases the
' component container before handing off to the base form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualbASIC.COMPATIBILITY
Partial Friend Class PMACSengsensor
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The numbered suffixes are not contiguous: for example, _LVDryT and _LVDryTemp skip index 4.
    ''' </summary>
    Public WithEvents _LVWetT_2 As System.Windows.Forms.TextBox
    Public WithEvents _LVWetT_3 As System.Windows.Forms.TextBox
    Public WithEvents _LVWetT_4 As System.Windows.Forms.TextBox
    Public WithEvents _LVWetT_5 As System.Windows.Forms.TextBox
    Public WithEvents LVHousingDry As System.Windows.Forms.GroupBox
    Public WithEvents LVDryRelHumidity As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_0 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_1 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_2 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_3 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_5 As System.Windows.Forms.Label
    Public WithEvents _LVDryTemp_6 As System.Windows.Forms.Label
    Public WithEvents HUnit As System.Windows.Forms.Label
    Public WithEvents _TUnit_12 As System.Windows.Forms.Label
    Public WithEvents _TUnit_13 As System.Windows.Forms.Label
    Public WithEvents _TUnit_14 As System.Windows.Forms.Label
    Public WithEvents _TUnit_15 As System.Windows.Forms.Label
    Public WithEvents _TUnit_17 As System.Windows.Forms.Label
    Public WithEvents _TUnit_18 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents _LVDryT_6 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_5 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_3 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_2 As System.Windows.Forms.TextBox
    Public WithEvents LVDryRH As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_1 As System.Windows.Forms.TextBox
    Public WithEvents _LVDryT_0 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' ToolTip1 is declared here but not created in this file.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' This is released in Dispose. It is checked for Nothing there, so a form with no container
    ''' disposes cleanly.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' This is the shared default instance. It stays Nothing until a constructor assigns it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As PMACSengsensor
    ''' <summary>
    ''' While True, the next constructed instance becomes the default, whatever the entry point.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance is recorded. Later instances leave the default as it
        ' is.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when the assembly has no entry point. The empty Catch
                ' swallows that failure and leaves the default unset.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        ' The first instance becomes the default only when this form's class
                        ' declares the program's entry point.
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'COMMENT ON THIS LINE DOWN WHEN TESTING EMBEDDED SYSTEM
        PMACSstartup.DefInstance.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed resources are released only on an explicit Dispose, not from the finalizer path.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed in both cases.
        MyBase.Dispose(Disposing)
    End Sub
#End Region
End Class
