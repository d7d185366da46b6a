' Declares the controls of a form built from labels and graphical shapes, and keeps a shared
' default instance of the form. The constructor first decides whether the new object becomes that
' default instance, then builds the controls, then shows the default instance of PMACSstartup.
' Dispose releases the component container before handing off to the base form.
Option Strict Off
Option Explicit On
Partial Friend Class PMACSgroundfault
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Shape7 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape8 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Shape6 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape5 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape9 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape3 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Shape10 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape11 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape12 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape1 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape13 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape14 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape15 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape16 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape17 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Shape18 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Shape19 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Shape20 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Shape21 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape22 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape23 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape24 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape25 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape26 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape27 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape28 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape2 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape4 As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GFSwitchEOpen As VBTrain.GraphicalObjects.Shape
    Friend WithEvents Shape29 As VBTrain.GraphicalObjects.Shape
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#Region "Upgrade Support "
    ''' <summary>
    ''' Shared across all code, so at most one default instance exists at a time; it is assigned
    ''' only in the constructor.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As PMACSgroundfault
    ''' <summary>
    ''' When set, the constructor adopts the object being built as the default instance without
    ''' checking the entry point.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
#End Region
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when the assembly has no entry point, so the check throws;
                ' the empty Catch swallows that and leaves the default unset.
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
        ' This runs after the controls are built, so every construction of this form also shows
        ' the startup form's default instance.
        PMACSstartup.DefInstance.Show()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call; from a finalizer, managed
        ' components must not be touched.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is always disposed, whichever path was taken above.
        MyBase.Dispose(Disposing)
    End Sub
#End Region
End Class
