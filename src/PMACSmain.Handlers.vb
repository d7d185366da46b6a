' Handles the main console form's menus, clicks and mouse-over help, opens the other console
' windows, and starts the background data work. PMACSmain_Load sets the shared flags and counters,
' starts the two worker threads, and only then enables the timers. TimerLoadData_Tick reads and
' changes those same flags on each tick. It takes a lock on lockCriticalCodeCount before changing
' the flags that the worker code also uses. Four overlay panels (MenuHelp, HelpContext,
' SetGridSize, OpenSciNode) share the form, and each handler that shows one of them hides the
' other three.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.IO.File
Partial Friend Class PMACSmain
    Inherits System.Windows.Forms.Form
    'This is the main form for the MARS PMACS

    Public Shared Property DefInstance() As PMACSmain
        Get
            ' The cached form is created lazily, and it is created again if it was never made or
            ' if the user closed and disposed it, so callers always get a live form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' This flag is True only while the constructor runs from this getter, so code that
                ' checks it can tell this creation apart from any other.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSmain()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSmain)
            ' Assigning Nothing makes the next Get build a fresh form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub close_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles close_Renamed.Click
        ' Hides the selection panel without opening any screen, so the radio-button choice is
        ' dropped.
        OpenSciNode.Visible = False
    End Sub

    Sub mnuAboutMars_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAboutMars.Popup
        ' Opening the About menu shows the same text that a click on it would show.
        mnuAboutMars_Click(eventSender, eventArgs)
    End Sub
    Private Sub SciNode_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SciNode.Click, SciNode.DoubleClick

        ' All choices are cleared each time the panel opens. If Confirm is pressed with nothing
        ' picked, no screen opens and the panel just closes.
        ExtLoad.Checked = False
        IntLoad.Checked = False
        IntLoad48.Checked = False
        IntLoad12.Checked = False
        IntLoad5.Checked = False
        EngSensor.Checked = False

        ' Only the selection panel is left visible, in keeping with the one-overlay-at-a-time rule
        ' the other handlers follow.
        MenuHelp.Visible = False
        HelpContext.Visible = False
        SetGridSize.Visible = False
        OpenSciNode.Visible = True

    End Sub

    Private Sub ShoreStation_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ShoreStation.DoubleClick, ShoreStation.Click
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        ' GetUpperBound gives the count minus one, so 0 means exactly one screen. For example, two
        ' monitors give 1.
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            ' With a single screen the form is shown wherever it would normally appear, and no
            ' placement is applied.
            PMACSshore.DefInstance.Show()
            Exit Sub
        End If

        ' Detaching from any MDI parent makes the form a top-level window, so its Top and Left are
        ' desktop coordinates.
        PMACSshore.DefInstance.MdiParent = Nothing
        PMACSshore.DefInstance.Show()
        ' Placement is set after Show, with Left assigned last, once the window is in Normal
        ' state. This puts its left edge at x=1281, one pixel past a 1280-wide area.
        PMACSshore.DefInstance.Top = 1
        PMACSshore.DefInstance.Width = 1280
        PMACSshore.DefInstance.Height = 900
        PMACSshore.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        ' The window is 1280 by 900 here. The other screens opened below use a height of 1023.
        PMACSshore.DefInstance.Left = 1281
    End Sub
    Sub mnuExit_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        mnuExit_Click(eventSender, eventArgs)
    End Sub

    Private Sub mnuClearShore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearShore.Click
        ClearShoreDataGrid()
    End Sub

    Private Sub mnuClearScience_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearScience.Click
        ClearScienceDataGrid()
    End Sub

    Private Sub mnuClearSE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearSE.Click
        ClearSEDataGrid()
    End Sub

    Private Sub mnuClearEvents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearEvents.Click
        ClearOperationsDataGrid()
    End Sub

    Private Sub mnuCleanGird_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCleanGird.Click
        ' The boxes are prefilled with the current maxima, so the panel opens showing the limits
        ' that are in force.
        ShoreGridMax.Text = ShoreMaxRowNumber
        ScienceGridMax.Text = ScienceMaxRowNumber
        SEGridMax.Text = SEMaxRowNumber
        MenuHelp.Visible = False
        HelpContext.Visible = False
        OpenSciNode.Visible = False
        ' Only the grid-size panel stays visible. The other three overlays are hidden first.
        SetGridSize.Visible = True
    End Sub
    Public Sub mnuFL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFL.Click

        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        ' Uses the same one-screen or multi-screen placement as the Shore Station handler, but for
        ' the fault-location form at 1280 by 1023.
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSfaultlocation.DefInstance.Show()
            Exit Sub
        End If

        PMACSfaultlocation.DefInstance.MdiParent = Nothing
        PMACSfaultlocation.DefInstance.Show()
        PMACSfaultlocation.DefInstance.Top = 1
        PMACSfaultlocation.DefInstance.Width = 1280
        PMACSfaultlocation.DefInstance.Height = 1023
        PMACSfaultlocation.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSfaultlocation.DefInstance.Left = 1281
    End Sub

    Private Sub PMACSmain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Both grids are set up before any thread or timer below is started.
        InitializeGrid()
        InitializeSEGrid()
        ' Every shared flag is set before the threads start two steps later, so the worker code
        ' begins with these values. The two "want to invoke" flags start True, so
        ' TimerLoadData_Tick's first tick takes its opening branch.
        globalHaveCalledTimerLoadDataTick = False
        wantToInvokeSoapLoadDataMethod = True
        globalHaveCalledGroundFaultTimerTickOnce = False
        wantToInvokeSoapGroundFaultCheckMethod = True
        wantGFchildThreadToInvokeSoapMethod = True
        globalWantUpdateGfTestSwitchGraphics = True
        ChildThreadHasGotNewValues = False
        ' The request and ground-fault rotate counters start at 1.
        globalRequestSoapRotateCount = 1
        globalGFbusSoapRotateCounter = 1
        ' The "last" counters start at 9999. That value lies outside the 1 to 6 range the tick
        ' handler keeps the request counter in, so it cannot equal a live count.
        globalLastGFbusSoapRotateCounter = 9999
        globalLastReqestSoapCount = 9999
        Try
            ' One thread runs LoadDataWorkerThread and the other runs CheckGfWorkerThread. They
            ' are created together so that a failure in either one skips both Start calls.
            threadLoadData = New System.Threading.Thread(AddressOf LoadDataWorkerThread)
            threadGfMeasure = New System.Threading.Thread(AddressOf CheckGfWorkerThread)
            'Both threads have the same priority as the main application form. we wouldn't
            'want to cause either thread to slow the main appl. form GUI display down by
            'allowing the child thread's LoadData and GF Timer performance to have the
            'same priority. The thread priorities below are listed high to low:
            '    Highest
            '    AboveNormal
            '    Normal
            '    BelowNormal
            '    Lowest
            threadLoadData.Priority = System.Threading.ThreadPriority.Normal
            threadGfMeasure.Priority = System.Threading.ThreadPriority.Normal

            ' If the first Start throws, the second is skipped, and the exception is shown below.
            threadLoadData.Start()
            threadGfMeasure.Start()
        Catch objException As System.Exception
            ' The caption shows the inner exception if there is one, and otherwise the exception's
            ' type name.
            MessageBox.Show(objException.Message, If(objException.InnerException Is Nothing, objException.GetType().ToString, objException.InnerException.ToString), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The timers are enabled even when thread creation failed, so the GUI ticks run whether or
        ' not the worker threads are alive.
        TimerUpdateTime.Enabled = True
        TimerUpdateEvents.Enabled = True
        TimerLoadData.Enabled = True
        ' The load-data tick fires every 0.7 s. The ground-fault tick fires seven times as often,
        ' every 0.1 s.
        TimerLoadData.Interval = 700 'in milliseconds
        TimerGroundFault.Enabled = True
        TimerGroundFault.Interval = 100 'in milliseconds

    End Sub
    Sub mnuWhat_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWhat.Popup
        ' Opening the What's This menu acts like clicking it.
        mnuWhat_Click(eventSender, eventArgs)
    End Sub
    Sub mnuWhat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWhat.Click

        MenuHelp.Visible = False
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        ' HelpContext stays open, and each MouseMove handler below rewrites its text and colours
        ' as the pointer moves over a control.
        HelpContext.Visible = True
        HelpContent.Text = "Move mouse over desired object."

    End Sub
    Private Sub mnuShoreHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuShoreHelp.Click
        ' Each help item hides the other three overlays and fills the shared MenuHelp panel with
        ' its own text.
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        HelpContext.Visible = False
        MenuHelp.Visible = True
        Dim HelpMsg As String
        HelpMsg = "This is the menu item for opening the Shore Power Supply."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Select the Shore Power Supply menu item to open the Shore Power Configuration."
        MenuHelpContent.Text = HelpMsg
    End Sub

    Private Sub mnuSciHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSciHelp.Click
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        HelpContext.Visible = False
        MenuHelp.Visible = True
        Dim HelpMsg As String
        HelpMsg = "This is the menu item for opening the Science Node."
        HelpMsg = HelpMsg & vbNewLine & vbNewLine
        HelpMsg = HelpMsg & "Select the External Loads menu item to open the External Loads Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the MV Converter A menu item to open the Converter A Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the MV Converter B menu item to open the Converter B Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the All Internal Loads menu item to open the Internal Loads Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the 48V Internal Loads menu item to open the 48V Internal Loads Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the 12V Internal Loads menu item to open the 12V Internal Loads Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the 5V Internal Loads menu item to open the 5V Internal Loads Configuration." & vbNewLine
        HelpMsg = HelpMsg & "Select the Engineering Sensor Display menu item to view the Engineering Sensor Measurements." & vbNewLine
        HelpMsg = HelpMsg & "Select the Ground Fault Monitoring menu item to view the Ground Fault Current and Settings." & vbNewLine
        HelpMsg = HelpMsg & "Select the Operations Log menu item to view the previous operations and alarms."

        MenuHelpContent.Text = HelpMsg

    End Sub

    Private Sub mnuDisconnectHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDisconnectHelp.Click
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        HelpContext.Visible = False
        MenuHelp.Visible = True
        Dim HelpMsg As String
        HelpMsg = "Selecing the 'Disconnect all External Loads' menu item would disconnect all the external loads." & vbNewLine
        HelpMsg = HelpMsg & "Selecing the 'Disconnect all Internal Loads' menu item would disconnect all the internal loads." & vbNewLine
        MenuHelpContent.Text = HelpMsg

    End Sub

    Private Sub mnuDataHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDataHelp.Click
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        HelpContext.Visible = False
        MenuHelp.Visible = True
        Dim HelpMsg As String
        HelpMsg = "Select Clear Shore Station Data Table to clear Shore Station Data." & vbNewLine
        HelpMsg = HelpMsg & "Select Clear Science Node Data Table to clear Science Node Data." & vbNewLine
        HelpMsg = HelpMsg & "Select Clear State Estimation Data Table to clear State Estimation Data." & vbNewLine
        ' This text is shown in the same MenuHelp panel that the other help items use.
        HelpMsg = HelpMsg & "Select Set Maximum # of Rows for Data Tables to set the Maximum number of lines the data tables would display.  The data tables will be clear automatically when the number of lines exceed the maximum number" & vbNewLine
        MenuHelpContent.Text = HelpMsg

    End Sub

    Private Sub ShoreStation_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ShoreStation.MouseMove

        ' Converts the .NET MouseButtons value to VB6 numbering. For example, Left = &H100000
        ' becomes 1, Right = &H200000 becomes 2, and Middle = &H400000 becomes 4.
        Dim Button As Short = eventArgs.Button \ &H100000
        ' Converts Keys modifiers the same way. For example, Shift = &H10000 becomes 1, Control =
        ' &H20000 becomes 2, and Alt = &H40000 becomes 4.
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The pointer position is changed from pixels to VB6 twips.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the Shore Station."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Double click to open the Shore Power Configuration"
        HelpContent.Text = HelpMsg
        ' Each hover target gets its own colour pair, so the help box shows which area the text
        ' describes.
        HelpContent.BackColor = System.Drawing.Color.Lime
        HelpContent.ForeColor = System.Drawing.Color.Black

    End Sub

    Private Sub SciNode_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SciNode.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the Science Node."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Double click to select the desired Load Configuration or Engineering Sensor display!"
        HelpContent.Text = HelpMsg
        ' Red on yellow marks the Science Node text.
        HelpContent.BackColor = System.Drawing.Color.Red
        HelpContent.ForeColor = System.Drawing.Color.Yellow

    End Sub

    Private Sub Shoredata_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseMove, DataGridDumHeaderFirstLine.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the Shore Station data Display."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Voltage and Current measurements at the Shore Station are shown"
        HelpContent.Text = HelpMsg
        ' The Shore data grid and its header grid share this handler, so both show the same text.
        HelpContent.BackColor = System.Drawing.Color.Black
        HelpContent.ForeColor = System.Drawing.Color.Yellow

    End Sub

    Private Sub Scidata_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles DataGrid2.MouseMove, DataGridDumHeaderFirstLine2.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the Science Node data Display."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Voltage and Current measurements at the Science Node are shown"
        HelpContent.Text = HelpMsg
        ' The Science data grid and its header grid share this handler.
        HelpContent.BackColor = System.Drawing.Color.Blue
        HelpContent.ForeColor = System.Drawing.Color.White

    End Sub

    Private Sub SELog_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles StateEstimationDataGrid.MouseMove, DataGridDumHeaderFirstLine3.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the State Estimation output display."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "At the menu, select [State Estimation --> Run] to perform State estimation"
        HelpMsg = HelpMsg & vbNewLine
        ' The State Estimation grid and its header grid share this handler.
        HelpMsg = HelpMsg & "Estimated Voltages and Currents at the Shore Station and Science Node are shown"
        HelpContent.Text = HelpMsg
        HelpContent.BackColor = System.Drawing.Color.Lime
        HelpContent.ForeColor = System.Drawing.Color.Black

    End Sub

    Private Sub OpenSciNode_MouseMove1(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OpenSciNode.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the selection of Load Configuration or Engineering Sensor."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Choose the desired Internal/External Load or Engineering Sensor display"
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "Click [Confirm] to confirm your selection "
        HelpContent.Text = HelpMsg
        ' This text is shown while the pointer is over the selection panel itself.
        HelpContent.BackColor = System.Drawing.Color.Blue
        HelpContent.ForeColor = System.Drawing.Color.Yellow

    End Sub

    Private Sub SSVI_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the Shore Station voltage and current Display."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "The current measured and estimated values of Voltage and Current at the Shore Station are shown"
        HelpContent.Text = HelpMsg
        ' This text is shown for the panel holding the Shore Station voltage and current readings.
        HelpContent.BackColor = System.Drawing.Color.Blue
        HelpContent.ForeColor = System.Drawing.Color.White

    End Sub
    Private Sub SNVI_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        Dim HelpMsg As String
        HelpMsg = "This is the Science Node voltage and current Display."
        HelpMsg = HelpMsg & vbNewLine
        HelpMsg = HelpMsg & "The current measured and estimated values of Voltage and Current at the Science Node are shown"
        HelpContent.Text = HelpMsg
        ' This text is shown for the panel holding the Science Node voltage and current readings.
        HelpContent.BackColor = System.Drawing.Color.Black
        HelpContent.ForeColor = System.Drawing.Color.Yellow

    End Sub

    ''' <summary>
    ''' This opens the screen whose radio button is checked in the selection panel, as its menu item
    ''' does, and hides the panel.
    ''' </summary>
    Private Sub confirm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles confirm.Click
        ' The checks run in a fixed order and only the first checked button acts. Since these
        ' buttons are radio buttons, at most one is normally checked.
        If ExtLoad.Checked Then
            mnuExtLoad_Click(eventSender, eventArgs)
        ElseIf IntLoad.Checked Then
            mnuIntload_Click(eventSender, eventArgs)
        ElseIf IntLoad48.Checked Then
            mnuIntLoad48_Click(eventSender, eventArgs)
        ElseIf IntLoad12.Checked Then
            mnuIntLoad12_Click(eventSender, eventArgs)
        ElseIf IntLoad5.Checked Then
            mnuIntLoad5_Click(eventSender, eventArgs)
        ElseIf EngSensor.Checked Then
            mnuEngSensor_Click(eventSender, eventArgs)
        End If
        ' The panel closes whether or not a screen was opened.
        OpenSciNode.Visible = False
    End Sub

    ''' <summary>
    ''' The worker threads are foreground threads that never return, so the process itself is
    ''' ended.
    ''' </summary>
    Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Sub mnuAboutMars_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAboutMars.Click
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        HelpContext.Visible = False
        MenuHelp.Visible = True
        Dim HelpMsg As String
        ' The About MARS text goes in the shared MenuHelp panel, after the other overlays are
        ' hidden.
        HelpMsg = "MARS is the underwater science node that this console powers, with its Shore Station." & vbNewLine & vbNewLine
        HelpMsg = HelpMsg & "Its Shore Station feeds power to the Science Node, where the Node Power Controller switches the External Loads and the 48V, 12V and 5V Internal Loads, the MV Converters bring the voltage down, and the Engineering Sensors report temperatures, humidity and pressures."
        MenuHelpContent.Text = HelpMsg
    End Sub

    Private Sub mnuAboutPMACS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAboutPMACS.Click
        SetGridSize.Visible = False
        OpenSciNode.Visible = False
        HelpContext.Visible = False
        MenuHelp.Visible = True
        Dim HelpMsg As String
        HelpMsg = "PMACS is the power monitoring and control console of MARS." & vbNewLine & vbNewLine
        HelpMsg = HelpMsg & "It shows the Shore Station, Science Node and State Estimation data tables, switches the External and Internal Loads, controls the Shore Power Supply, watches for ground faults, runs Topology Identification and Fault Location, and keeps the Events Log." & vbNewLine
        HelpMsg = HelpMsg & "Remote clients can watch but not switch."
        MenuHelpContent.Text = HelpMsg
    End Sub

    Private Sub mnuDisconnectExtLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDisconnectExtLoad.Click
        ' The argument 1 goes with the external-loads menu item. The internal one below passes 2.
        Initialization.DefaultData(1)
    End Sub

    Private Sub mnuDisconnectIntLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDisconnectIntLoad.Click
        Initialization.DefaultData(2)
    End Sub

    Private Sub HelpClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HelpClose.Click

        ' Hides only the hover-help panel and leaves the other overlays as they are.
        HelpContext.Visible = False

    End Sub

    Private Sub MenuHelpClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuHelpClose.Click

        ' Hides only the menu-help panel.
        MenuHelp.Visible = False

    End Sub

    Private Sub mnuOpenShore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOpenShore.Click

        ' Works like the Shore Station double-click, except that Top is not assigned, so the
        ' window keeps its current vertical position.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSshore.DefInstance.Show()
            Exit Sub
        End If

        PMACSshore.DefInstance.MdiParent = Nothing
        PMACSshore.DefInstance.Show()
        PMACSshore.DefInstance.Width = 1280
        PMACSshore.DefInstance.Height = 900

        PMACSshore.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSshore.DefInstance.Left = 1281
    End Sub

    Private Sub mnuExtLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExtLoad.Click

        ' Opens the external-loads form, using the same one-screen or multi-screen placement and
        ' size as the other load screens.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSextload.DefInstance.Show()
            Exit Sub
        End If

        PMACSextload.DefInstance.MdiParent = Nothing
        PMACSextload.DefInstance.Show()
        PMACSextload.DefInstance.Top = 1
        PMACSextload.DefInstance.Width = 1280
        PMACSextload.DefInstance.Height = 1023
        PMACSextload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSextload.DefInstance.Left = 1281
    End Sub

    Private Sub mnuMVA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMVA.Click

        ' Opens the MV converter form with the standard 1280 by 1023 placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSmvconverter.DefInstance.Show()
            Exit Sub
        End If

        PMACSmvconverter.DefInstance.MdiParent = Nothing
        PMACSmvconverter.DefInstance.Show()
        PMACSmvconverter.DefInstance.Top = 1
        PMACSmvconverter.DefInstance.Width = 1280
        PMACSmvconverter.DefInstance.Height = 1023
        PMACSmvconverter.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSmvconverter.DefInstance.Left = 1281
    End Sub

    Private Sub mnuMVB_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Opens the same converter form as mnuMVA, with identical placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSmvconverter.DefInstance.Show()
            Exit Sub
        End If

        PMACSmvconverter.DefInstance.MdiParent = Nothing
        PMACSmvconverter.DefInstance.Show()
        PMACSmvconverter.DefInstance.Top = 1
        PMACSmvconverter.DefInstance.Width = 1280
        PMACSmvconverter.DefInstance.Height = 1023
        PMACSmvconverter.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSmvconverter.DefInstance.Left = 1281
    End Sub

    Private Sub mnuIntLoad48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuIntLoad48.Click

        ' Opens the 48V internal-load form. The selection panel's Confirm reaches it through this
        ' handler.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACS48Vintload.DefInstance.Show()
            Exit Sub
        End If

        PMACS48Vintload.DefInstance.MdiParent = Nothing
        PMACS48Vintload.DefInstance.Show()
        PMACS48Vintload.DefInstance.Top = 1
        PMACS48Vintload.DefInstance.Width = 1280
        PMACS48Vintload.DefInstance.Height = 1023
        PMACS48Vintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACS48Vintload.DefInstance.Left = 1281
    End Sub

    Private Sub mnuIntLoad5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuIntLoad5.Click

        ' Opens the 5V internal-load form with the standard placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACS5Vintload.DefInstance.Show()
            Exit Sub
        End If

        PMACS5Vintload.DefInstance.MdiParent = Nothing
        PMACS5Vintload.DefInstance.Show()
        PMACS5Vintload.DefInstance.Top = 1
        PMACS5Vintload.DefInstance.Width = 1280
        PMACS5Vintload.DefInstance.Height = 1023
        PMACS5Vintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACS5Vintload.DefInstance.Left = 1281
    End Sub

    Private Sub mnuEngSensor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEngSensor.Click

        ' Opens the engineering-sensor form with the standard placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSengsensor.DefInstance.Show()
            Exit Sub
        End If

        PMACSengsensor.DefInstance.MdiParent = Nothing
        PMACSengsensor.DefInstance.Show()
        PMACSengsensor.DefInstance.Top = 1
        PMACSengsensor.DefInstance.Width = 1280
        PMACSengsensor.DefInstance.Height = 1023
        PMACSengsensor.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSengsensor.DefInstance.Left = 1281
    End Sub

    Private Sub mnuGF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGF.Click

        ' Opens the ground-fault form with the standard placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSgroundfault.DefInstance.Show()
            Exit Sub
        End If

        PMACSgroundfault.DefInstance.MdiParent = Nothing
        PMACSgroundfault.DefInstance.Show()
        PMACSgroundfault.DefInstance.Top = 1
        PMACSgroundfault.DefInstance.Width = 1280
        PMACSgroundfault.DefInstance.Height = 1023
        PMACSgroundfault.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSgroundfault.DefInstance.Left = 1281
    End Sub

    Private Sub mnuIntLoad12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuIntLoad12.Click

        ' Opens the 12V internal-load form with the standard placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACS12Vintload.DefInstance.Show()
            Exit Sub
        End If

        PMACS12Vintload.DefInstance.MdiParent = Nothing
        PMACS12Vintload.DefInstance.Show()
        PMACS12Vintload.DefInstance.Top = 1
        PMACS12Vintload.DefInstance.Width = 1280
        PMACS12Vintload.DefInstance.Height = 1023
        PMACS12Vintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACS12Vintload.DefInstance.Left = 1281
    End Sub

    Private Sub mnuIntload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuIntload.Click

        ' Opens the all-internal-loads form with the standard placement.
        Dim myScreens() As System.Windows.Forms.Screen = Windows.Forms.Screen.AllScreens
        Dim numScreens As Integer = myScreens.GetUpperBound(0)
        If numScreens = 0 Then
            PMACSintload.DefInstance.Show()
            Exit Sub
        End If

        PMACSintload.DefInstance.MdiParent = Nothing
        PMACSintload.DefInstance.Show()
        PMACSintload.DefInstance.Top = 1
        PMACSintload.DefInstance.Width = 1280
        PMACSintload.DefInstance.Height = 1023
        PMACSintload.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
        PMACSintload.DefInstance.Left = 1281
    End Sub

    ''' <summary>
    ''' Each tick takes at most one of three exclusive branches and exits, so the steps are spread
    ''' over successive 700 ms ticks.
    ''' </summary>
    Private Sub TimerLoadData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLoadData.Tick
        Dim deltaT As Double
        Dim HelpMsg As String
        Dim startTime As Double
        Dim vbMsgBoxRtnValue As Integer
        Dim bEscapeFromWhileLoop, sentSuccess As Boolean

        ' First branch: when a new request is wanted, the flag and the new-values marker are
        ' cleared, the request counter is kept in range, and the tick ends.
        If wantToInvokeSoapLoadDataMethod Then
            wantToInvokeSoapLoadDataMethod = False
            ChildThreadHasGotNewValues = False
            ' Keeps the counter in 1 to 6. For example, 0 becomes 1, 7 becomes 1, and 4 stays 4.
            If globalRequestSoapRotateCount <= 1 Then
                globalRequestSoapRotateCount = 1
            ElseIf globalRequestSoapRotateCount > 6 Then
                globalRequestSoapRotateCount = 1
            End If
            Exit Sub
        End If

        ' Second branch: once the new-values marker is True, the tick copies the values and
        ' redraws the display, and nothing else runs on that tick.
        If ChildThreadHasGotNewValues Then
            CopyNewSoapValuesAndUpdateGUIdisplay()
            Exit Sub
        End If

        ' Third branch: it runs only while this flag is False. It sets the flag True, and nothing
        ' in this file clears it again after Load.
        If Not globalHaveCalledTimerLoadDataTick Then

            '*********************** CRITICAL CODE IS STARTING ******************************************

            startTime = VB.DateAndTime.Timer

            ' Spins until it atomically changes lockCriticalCodeCount from 0 to 1. Any other
            ' holder leaves it at 1, so the loop repeats. This spin runs on the GUI thread.
            Do While System.Threading.Interlocked.CompareExchange(lockCriticalCodeCount, 1, 0) <> 0
                ' Timer counts seconds since midnight. Adding 86400 and taking Mod 86400 keeps the
                ' elapsed time right across midnight. For example, a start of 86399.5 and a now of
                ' 0.3 give 0.8.
                deltaT = (VB.DateAndTime.Timer - startTime + 86400) Mod 86400
                ' After 30 s of waiting the handler gives up instead of spinning forever.
                If deltaT > 30 Then
                    'something is wrong here
                    HelpMsg = "Error in Sub TimerLoadData_Tick()." & vbNewLine & vbNewLine
                    HelpMsg = HelpMsg & "Should never occur." & vbNewLine
                    HelpMsg = HelpMsg & "Critical thread safe code has been locked for more than 30 seconds." & vbNewLine
                    vbMsgBoxRtnValue = MsgBox(HelpMsg, MsgBoxStyle.OkOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization")
                    ' The last-request count is set back to the out-of-range 9999. The lock was
                    ' never taken, so the tick must not release it.
                    globalLastReqestSoapCount = 9999
                    ' The flags are left unchanged, so a later tick tries this branch again.
                    Exit Sub
                End If
            Loop

            ' The flags are changed only while the lock is held, so the worker code does not see
            ' them half-updated.
            globalHaveCalledTimerLoadDataTick = True 'global "Last" variable
            wantToInvokeSoapLoadDataMethod = True
            ' Decrement brings the counter from 1 back to 0, which frees the lock. It must run
            ' only after the CompareExchange above has succeeded.
            System.Threading.Interlocked.Decrement(lockCriticalCodeCount)

        Else

        End If

    End Sub
End Class
