''' <summary>
''' Pushes the latest link status and electrical readings of the shore station and science node onto
''' the topology form and the load forms, and holds two calculations on shore and backbone
''' quantities. TopologyID takes only flags from its caller. It reads voltage, current and power
''' from Shore and Science, then picks one of four cases by which of the two sources reported data.
''' FaultLocation divides one shore reading by another. StateEstimation builds a measurement model
''' in the shared Variables matrices and leaves its result in Variables.x_est. All screen updates go
''' through each form's DefInstance, so every routine here changes the same form objects.
''' </summary>
Module EMS
    ''' <summary>
    ''' Each flag is read only as True or False, except NPCState, where only 1 counts as ON and any
    ''' other value, such as 0 or 2, shows OFF. The power control block runs first and the
    ''' shore/science block second. Where both write the warning labels on PMACSextload and the
    ''' internal load forms, the later write wins.
    ''' </summary>
    Public Sub TopologyID(ByVal NPC As Boolean, ByVal NPCState As Integer, ByVal ShoreValue As Boolean, ByVal ScienceValue As Boolean, _
                          ByVal GotExtLoad As Boolean, ByVal GotIntLoad As Boolean, ByVal GotBus As Boolean, ByVal GotSensor As Boolean, ByVal GotMV As Boolean)

        ' NPC False means the power control state itself is unknown, so NPCState is ignored and
        ' the load form warnings are left as they were.
        If NPC = True Then
            If NPCState = 1 Then 'if the NPC (node power control) = ON
                PMACStopology.DefInstance.NPCStatusDisplay.Text = "ON"
                PMACStopology.DefInstance.NPCStatusDisplay.ForeColor = Color.GreenYellow

                'hide warning messages on PMACSextload and PMACSintload forms
                PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible = False
                PMACSintload.DefInstance.GotIntLoadDataDisplay.Visible = False
                PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Visible = False
                PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Visible = False
                PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Visible = False
            Else
                PMACStopology.DefInstance.NPCStatusDisplay.Text = "OFF"
                PMACStopology.DefInstance.NPCStatusDisplay.ForeColor = Color.Red
                PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible = True ' warning message
                PMACSextload.DefInstance.GotExtLoadDataDisplay.Text = "Error! Not Receiving External Load Data!" 'warning message
                PMACSintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACSintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'warning message
                PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'warning message
                PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'warning message
                PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'warning message
            End If
        Else
            PMACStopology.DefInstance.NPCStatusDisplay.Text = "UNKNOWN"
            PMACStopology.DefInstance.NPCStatusDisplay.ForeColor = Color.Red
        End If

        ' CChast collects the multi-line text for TopologyIDResultDisplay. Each line ends with
        ' ControlChars.NewLine, so the last line also carries a trailing break.
        Dim CChast As String
        ' The four cases are tested in order: both sources, shore only, science only, neither.
        ' VB's And evaluates both operands, which makes no difference for plain Booleans.
        If ShoreValue = True And ScienceValue = True Then 'if received data from both Shore and Science Nodes
            ' Voltage is shown with one decimal and current and power with two. A voltage of
            ' 375.46 prints as "375.5 V" and a current of 0.5 as "0.50 A"; the 0 before the point
            ' keeps the leading zero below one.
            PMACStopology.DefInstance.SSVdisplay.Text = Format(Shore.ShoreVoltage, "#0.0") + " V"
            PMACStopology.DefInstance.SSIdisplay.Text = Format(Shore.ShoreCurrent, "#0.00") + " A"
            PMACStopology.DefInstance.SSPdisplay.Text = Format(Shore.ShorePower, "#0.00") + " W"
            PMACStopology.DefInstance.SNVdisplay.Text = Format(Science.SciVoltage, "#0.0") + " V"
            PMACStopology.DefInstance.SNIdisplay.Text = Format(Science.SciCurrent, "#0.00") + " A"
            PMACStopology.DefInstance.SNPdisplay.Text = Format(Science.SciPower, "#0.00") + " W"

            ' With both sources present the text always reports one shore station and one science
            ' node. Only the later branches vary that count.
            CChast = "Data is received from the Science Node." + ControlChars.NewLine
            CChast &= "Data is received from the Shore Station." + ControlChars.NewLine
            CChast = CChast & "Current Topology: 1 Shore Station, 1 Science Node." + ControlChars.NewLine

            PMACStopology.DefInstance.TopologyIDResultDisplay.Text = CChast 'display received data on PMACStopology
            PMACStopology.DefInstance.BackBone1.BorderDashStyle = Drawing2D.DashStyle.Solid  'update backbone to solid line
            PMACStopology.DefInstance.BackBone2.BorderDashStyle = Drawing2D.DashStyle.Solid  'update backbone to solid line
            PMACStopology.DefInstance.GotShoreDataDisplay.Text = "Data Received"
            PMACStopology.DefInstance.GotShoreDataDisplay.ForeColor = Color.GreenYellow

            ' Here the load flags decide the warning labels on PMACSextload and the internal load
            ' forms, overriding what the NPC block set above. For example, NPC OFF with GotExtLoad
            ' True ends with the external warning hidden.
            If GotExtLoad = True Then 'if still receiving ExtLoad frames
                PMACStopology.DefInstance.GotExtLoadDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotExtLoadDataDisplay.ForeColor = Color.GreenYellow
                PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible = False
            Else   'if lost External Load data 
                PMACStopology.DefInstance.GotExtLoadDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotExtLoadDataDisplay.ForeColor = Color.Red
                PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible = True ' display warning message
                PMACSextload.DefInstance.GotExtLoadDataDisplay.Text = "Error! Not Receiving External Load Data!" 'display warning message
            End If

            If GotIntLoad = True Then     'if still receiving IntLoad frames
                PMACStopology.DefInstance.GotIntLoadDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotIntLoadDataDisplay.ForeColor = Color.GreenYellow
                PMACSintload.DefInstance.GotIntLoadDataDisplay.Visible = False
                PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Visible = False
                PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Visible = False
                PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Visible = False
            Else   'if lost Internal Load data 
                PMACStopology.DefInstance.GotIntLoadDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotIntLoadDataDisplay.ForeColor = Color.Red
                PMACSintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
                PMACSintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'display warning message
                PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'display warning message
                PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'display warning message
                PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!" 'display warning message
            End If

            ' The bus, sensor and MV flags change only the topology form; no other form has a
            ' label for them here.
            If GotBus = True Then
                PMACStopology.DefInstance.GotBusDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotBusDataDisplay.ForeColor = Color.GreenYellow
            Else
                PMACStopology.DefInstance.GotBusDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotBusDataDisplay.ForeColor = Color.Red
            End If

            If GotSensor = True Then
                PMACStopology.DefInstance.GotSensorDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotSensorDataDisplay.ForeColor = Color.GreenYellow
            Else
                PMACStopology.DefInstance.GotSensorDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotSensorDataDisplay.ForeColor = Color.Red
            End If

            If GotMV = True Then
                PMACStopology.DefInstance.GotMVDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotMVDataDisplay.ForeColor = Color.GreenYellow
            Else
                PMACStopology.DefInstance.GotMVDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotMVDataDisplay.ForeColor = Color.Red
            End If

        ElseIf ShoreValue = True Then 'if only Shore Station Data received, then NO communication with the Science Node
            ' The science readings are replaced with N/A rather than left showing the last values
            ' received.
            PMACStopology.DefInstance.SSVdisplay.Text = Format(Shore.ShoreVoltage, "#0.0") + " V"
            PMACStopology.DefInstance.SSIdisplay.Text = Format(Shore.ShoreCurrent, "#0.00") + " A"
            PMACStopology.DefInstance.SSPdisplay.Text = Format(Shore.ShorePower, "#0.00") + " W"
            PMACStopology.DefInstance.SNVdisplay.Text = "N/A"
            PMACStopology.DefInstance.SNIdisplay.Text = "N/A"
            PMACStopology.DefInstance.SNPdisplay.Text = "N/A"

            ' Both conditions must hold for the low-voltage case. With ShoreVoltageLimit = -5000
            ' and ShoreVoltage = -500, the first branch shows 0 science nodes and dashed
            ' backbones. ShoreVoltage = -9000, or a limit of -7000, falls to the Else branch with
            ' solid lines. The thresholds are negative, so a reading of smaller magnitude lies
            ' above them.
            If Shore.ShoreVoltageLimit >= -6000 And Shore.ShoreVoltage >= -1000 Then
                'if voltage is consistently low, this indicates backbone line break
                CChast = "No data is received from the Science Node!" + ControlChars.NewLine
                CChast = CChast & "Shore Station is operating at low voltage!" + ControlChars.NewLine
                CChast = CChast & "Current Topology: 1 Shore Station, 0 Science Node." + ControlChars.NewLine
                PMACStopology.DefInstance.TopologyIDResultDisplay.Text = CChast           'display error message
                'display the appropriate backbone line
                PMACStopology.DefInstance.BackBone1.BorderDashStyle = Drawing2D.DashStyle.Dash
                PMACStopology.DefInstance.BackBone2.BorderDashStyle = Drawing2D.DashStyle.Dash
            Else
                'if voltage is not consistently low, but just low over one sample, this indicates wrong topology selection
                CChast = "No data is received from the Science Node!" + ControlChars.NewLine
                CChast = CChast & "Shore Station is operating at normal voltage." + ControlChars.NewLine
                CChast = CChast & "Current Topology: 1 Shore Station, 1 Science Node." + ControlChars.NewLine
                PMACStopology.DefInstance.TopologyIDResultDisplay.Text = CChast       'display error message
                'display the appropriate backbone line
                PMACStopology.DefInstance.BackBone1.BorderDashStyle = Drawing2D.DashStyle.Solid
                PMACStopology.DefInstance.BackBone2.BorderDashStyle = Drawing2D.DashStyle.Solid
            End If

            ' Without science data, the load, bus, sensor and MV labels are all forced to Data Not
            ' Received whatever Got flags were passed in. The warning labels on the load forms are
            ' not touched here and keep what the NPC block set.
            PMACStopology.DefInstance.GotShoreDataDisplay.Text = "Data Received"
            PMACStopology.DefInstance.GotShoreDataDisplay.ForeColor = Color.GreenYellow
            PMACStopology.DefInstance.GotExtLoadDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotExtLoadDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotIntLoadDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotIntLoadDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotBusDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotBusDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotSensorDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotSensorDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotMVDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotMVDataDisplay.ForeColor = Color.Red

        ElseIf ScienceValue = True Then  'shore data voltage not working... backbone line break
            ' In this case the shore readings show N/A while the Got flags still drive the
            ' topology status labels, unlike the shore-only case.
            PMACStopology.DefInstance.SSVdisplay.Text = "N/A"
            PMACStopology.DefInstance.SSIdisplay.Text = "N/A"
            PMACStopology.DefInstance.SSPdisplay.Text = "N/A"
            PMACStopology.DefInstance.SNVdisplay.Text = Format(Science.SciVoltage, "#0.0") + " V"
            PMACStopology.DefInstance.SNIdisplay.Text = Format(Science.SciCurrent, "#0.00") + " A"
            PMACStopology.DefInstance.SNPdisplay.Text = Format(Science.SciPower, "#0.00") + " W"
            ' Only a science voltage of -6000 or lower writes the result text and solid backbones.
            ' At, say, -4000 this block is skipped, and TopologyIDResultDisplay and both backbone
            ' styles keep whatever an earlier call set.
            If Science.SciVoltage <= -6000 Then
                CChast = "Data is received from the Science Node." + ControlChars.NewLine
                CChast = CChast & "No data is received from the Shore Station!" + ControlChars.NewLine
                CChast = CChast & "Current Topology: 1 Shore Station, 1 Science Node." + ControlChars.NewLine
                'display data on PMACStopology
                PMACStopology.DefInstance.TopologyIDResultDisplay.Text = CChast
                'display the appropriate backbone line
                PMACStopology.DefInstance.BackBone1.BorderDashStyle = Drawing2D.DashStyle.Solid
                PMACStopology.DefInstance.BackBone2.BorderDashStyle = Drawing2D.DashStyle.Solid
            End If
            PMACStopology.DefInstance.GotShoreDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotShoreDataDisplay.ForeColor = Color.Red

            ' Unlike the both-sources case, these checks leave the warning labels on the load
            ' forms alone, so those labels still reflect the NPC block above.
            If GotExtLoad = True Then 'if still receiving ExtLoad frames
                PMACStopology.DefInstance.GotExtLoadDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotExtLoadDataDisplay.ForeColor = Color.GreenYellow
            Else   'if lost External Load data 
                PMACStopology.DefInstance.GotExtLoadDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotExtLoadDataDisplay.ForeColor = Color.Red
            End If

            If GotIntLoad = True Then     'if still receiving IntLoad frames
                PMACStopology.DefInstance.GotIntLoadDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotIntLoadDataDisplay.ForeColor = Color.GreenYellow
            Else   'if lost Internal Load data 
                PMACStopology.DefInstance.GotIntLoadDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotIntLoadDataDisplay.ForeColor = Color.Red
            End If

            If GotBus = True Then
                PMACStopology.DefInstance.GotBusDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotBusDataDisplay.ForeColor = Color.GreenYellow
            Else
                PMACStopology.DefInstance.GotBusDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotBusDataDisplay.ForeColor = Color.Red
            End If

            If GotSensor = True Then
                PMACStopology.DefInstance.GotSensorDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotSensorDataDisplay.ForeColor = Color.GreenYellow
            Else
                PMACStopology.DefInstance.GotSensorDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotSensorDataDisplay.ForeColor = Color.Red
            End If

            If GotMV = True Then
                PMACStopology.DefInstance.GotMVDataDisplay.Text = "Data Received"
                PMACStopology.DefInstance.GotMVDataDisplay.ForeColor = Color.GreenYellow
            Else
                PMACStopology.DefInstance.GotMVDataDisplay.Text = "Data Not Received"
                PMACStopology.DefInstance.GotMVDataDisplay.ForeColor = Color.Red
            End If
        Else
            ' With neither source reporting, every reading is N/A and every status label is red.
            ' The load form warnings are forced visible regardless of the NPC state or any Got
            ' flag.
            PMACStopology.DefInstance.SSVdisplay.Text = "N/A"
            PMACStopology.DefInstance.SSIdisplay.Text = "N/A"
            PMACStopology.DefInstance.SSPdisplay.Text = "N/A"
            PMACStopology.DefInstance.SNVdisplay.Text = "N/A"
            PMACStopology.DefInstance.SNIdisplay.Text = "N/A"
            PMACStopology.DefInstance.SNPdisplay.Text = "N/A"
            CChast = "No data is received from the Science Node!" + ControlChars.NewLine
            CChast = CChast & "No data is received from the Shore Station!" + ControlChars.NewLine
            CChast = CChast & "Current Topology: Unknown" + ControlChars.NewLine

            PMACStopology.DefInstance.TopologyIDResultDisplay.Text = CChast
            PMACStopology.DefInstance.BackBone1.BorderDashStyle = Drawing2D.DashStyle.Dash  'update backbone to dashed line
            PMACStopology.DefInstance.BackBone2.BorderDashStyle = Drawing2D.DashStyle.Dash  'update backbone to dashed line
            PMACStopology.DefInstance.GotShoreDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotShoreDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotExtLoadDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotExtLoadDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotIntLoadDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotIntLoadDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotBusDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotBusDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotSensorDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotSensorDataDisplay.ForeColor = Color.Red
            PMACStopology.DefInstance.GotMVDataDisplay.Text = "Data Not Received"
            PMACStopology.DefInstance.GotMVDataDisplay.ForeColor = Color.Red

            PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible = True
            PMACSextload.DefInstance.GotExtLoadDataDisplay.Text = "Error! Not Receiving External Load Data!"
            PMACSintload.DefInstance.GotIntLoadDataDisplay.Visible = True
            PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
            PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
            PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Visible = True
            PMACSintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!"
            PMACS5Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!"
            PMACS12Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!"
            PMACS48Vintload.DefInstance.GotIntLoadDataDisplay.Text = "Error! Not Receiving Internal Load Data!"

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Returns ShoreVoltage divided by ShoreCurrent, taken from the structure passed as the
    ''' argument, which inside this function hides any other Shore. For 600 and 2 it returns 300.
    ''' </summary>
    Public Function FaultLocation(ByRef Shore As DataStructures.ShoreStation) As Double
        Dim L As Double
        L = Shore.ShoreVoltage / Shore.ShoreCurrent
        Return L
    End Function

    ''' <summary>
    ''' Estimates a three-element state from shore voltage, shore current and science voltage, and
    ''' stores it in Variables.x_est; nothing is assigned to the function's own return value. Before
    ''' calling, Variables.RL must be set, and Variables.H and Variables.R must already be at least
    ''' 3 by 3, since this code fills them but never allocates them.
    ''' </summary>
    Public Function StateEstimation(ByVal shV As Double, ByVal shI As Double, ByVal sciV As Double)
        ' The T arrays and S1 are declared without bounds and take their size from whatever MatLib
        ' returns.
        Dim T1(,), T2(,), T3(,), T4(,), T5(,), T6(,) As Double
        Dim i, j As Integer
        Dim S1(,) As Double
        Dim S2(2, 2) As Double

        'STEP 1 : Fill H 
        Variables.H(0, 0) = 0 : Variables.H(0, 1) = -Variables.RL : Variables.H(0, 2) = 1
        Variables.H(1, 0) = 0 : Variables.H(1, 1) = 1 : Variables.H(1, 2) = 0
        Variables.H(2, 0) = 1 : Variables.H(2, 1) = Variables.RL : Variables.H(2, 2) = 0

        ' STEP 2: Fill R 
        For i = 0 To 2
            For j = 0 To 2
                If i = j Then
                    Variables.R(i, j) = 1
                Else
                    Variables.R(i, j) = 0
                End If
            Next j
        Next i

        ' STEP 3: Fill y 
        S2(0, 0) = shV
        S2(0, 1) = 0
        S2(0, 2) = 0
        S2(1, 0) = shI
        S2(1, 1) = 0
        S2(1, 2) = 0
        S2(2, 0) = sciV 'use data from shV;shI;sciV vector
        S2(2, 1) = 0
        S2(2, 2) = 0

        ' STEP 4: STATE ESTIMATION 
        S1 = MatLib.Transpose(Variables.H)
        T4 = MatLib.Inv(Variables.R)
        T3 = MatLib.Multiply(S1, T4)
        T2 = MatLib.Multiply(T3, Variables.H)
        T1 = MatLib.Inv(T2)
        T5 = MatLib.Multiply(T1, S1)
        T6 = MatLib.Multiply(T5, T4)

        ' Each call overwrites Variables.x_est, so readers see only the estimate from the latest
        ' three measurements.
        Variables.x_est = MatLib.Multiply(T6, S2)
    End Function
End Module
