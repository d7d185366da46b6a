' Copies the latest power-system readings onto the operator forms and exchanges load data with the
' load_service web service. Each display routine writes formatted text, check states and colours
' onto PMACS form controls reached through DefInstance and keeps no state, so where two routines
' write one control the later call wins. LoadDataWorkerThread loops on its own thread and, while
' Variables.wantToInvokeSoapLoadDataMethod is set, calls LoadDataVersionWithCriticalCodeProtected,
' which queries the service and publishes all replies into Variables globals together. Both take
' Variables.lockCriticalCodeCount by an Interlocked compare-exchange from 0 to 1 and release it by
' decrement. DefaultData and SetLoadState send load changes back through setLoad.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' Routines here read or write globals such as Sensors, FilteredSensors, x_est, PowerWet and the
''' Variables fields, so the order in which they are called, not their arguments alone, decides what
''' the forms show.
''' </summary>
Module Initialization
    
    ''' <summary>
    ''' Routes one reading to its text box by an exact match on SensorName, so a name with no case
    ''' is ignored. Each value is shown with two decimals, so 21.456 becomes "21.46". Declared
    ''' without a return type and assigning no result, the function returns Nothing.
    ''' </summary>
    Function SensorInitialize(ByRef Sensors As DataStructures.Sensor)

        Select Case Sensors.SensorName
            Case "temp/mv/1"
                PMACSengsensor.DefInstance.MVT(0).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/2"
                PMACSengsensor.DefInstance.MVT(1).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/3"
                PMACSengsensor.DefInstance.MVT(2).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/4"
                PMACSengsensor.DefInstance.MVT(3).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/5"
                PMACSengsensor.DefInstance.MVT(4).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/6"
                PMACSengsensor.DefInstance.MVT(5).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/7"
                ' The seventh and eighth MV temperatures go to the separately named boxes MVT_6
                ' and MVT_7, not to further entries of the MVT array.
                PMACSengsensor.DefInstance.MVT_6.Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/mv/8"
                PMACSengsensor.DefInstance.MVT_7.Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/ilc"
                ' The LVWetT index does not follow the order of the cases: temp/xlc/a fills 0,
                ' temp/ilc 1, temp/bm 2, temp/idc 3, temp/cisco/01 4 and temp/cisco/02 5, while
                ' temp/xlc/b has its own box.
                PMACSengsensor.DefInstance.LVWetT(1).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/bm"
                PMACSengsensor.DefInstance.LVWetT(2).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/xlc/a"
                PMACSengsensor.DefInstance.LVWetT(0).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/oe/w75"
                ' LVDryT is likewise filled out of order: temp/ne/switch/e75 fills 0,
                ' temp/ne/switch/w75 1, temp/oe/e75 2, temp/oe/w75 3, temp/top 5 and temp/bottom
                ' 6; no case here writes LVDryT(4).
                PMACSengsensor.DefInstance.LVDryT(3).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/bottom"
                PMACSengsensor.DefInstance.LVDryT(6).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/oe/e75"
                PMACSengsensor.DefInstance.LVDryT(2).Text = Format(Sensors.SensorValue, "0.00")
            Case "humidity"
                PMACSengsensor.DefInstance.LVDryRH.Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/top"
                PMACSengsensor.DefInstance.LVDryT(5).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/ne/switch/e75"
                PMACSengsensor.DefInstance.LVDryT(0).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/xlc/b"
                PMACSengsensor.DefInstance.LVWet_XLC_B_Temp.Text = Format(Sensors.SensorValue, "0.00")
            Case "pressure/fluid"
                PMACSengsensor.DefInstance.LVWetFP.Text = Format(Sensors.SensorValue, "0.00")
            ' A "pressure/lv" reading matches this empty case, so it changes no box, the same
            ' result as an unknown name.
            Case "pressure/lv"
            Case "temp/ne/switch/w75"
                PMACSengsensor.DefInstance.LVDryT(1).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/cisco/01"
                PMACSengsensor.DefInstance.LVWetT(4).Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/idc"
                PMACSengsensor.DefInstance.LVWetT(3).Text = Format(Sensors.SensorValue, "0.00")
            Case "pressure/mv"
                PMACSengsensor.DefInstance.MVHP.Text = Format(Sensors.SensorValue, "0.00")
            Case "temp/cisco/02"
                PMACSengsensor.DefInstance.LVWetT(5).Text = Format(Sensors.SensorValue, "0.00")
                '***********Spare Temp*************
            Case "temp/tbd1"
                ' temp/tbd1 goes to a spare box that sits outside the LVDryT array.
                PMACSengsensor.DefInstance.LVDryT_Spare.Text = Format(Sensors.SensorValue, "0.00")
        End Select
    End Function

    ''' <summary>
    ''' Each of the four ground-fault setpoints lands in two places: a display label with " uA"
    ''' appended and a setpoint box holding the bare value. The &amp; operator turns the numbers
    ''' into text by default conversion, not a format string, so 150 shows as "150 uA" and "150".
    ''' </summary>
    Sub GFInitialize(ByRef SciNode As DataStructures.ScienceNode)

        PMACSgroundfault.DefInstance.GFHigh400V.Text = SciNode.GF400HighSetpoint & " uA"
        PMACSgroundfault.DefInstance.GFLow400V.Text = SciNode.GF400LowSetpoint & " uA"
        PMACSgroundfault.DefInstance.GFHigh48V.Text = SciNode.GF48HighSetpoint & " uA"
        PMACSgroundfault.DefInstance.GFLow48V.Text = SciNode.GF48LowSetpoint & " uA"
        ' With Option Strict Off the setpoint is converted to text implicitly on assignment.
        PMACSgroundfault.DefInstance.GF400HighSetpoint.Text = SciNode.GF400HighSetpoint
        PMACSgroundfault.DefInstance.GF400LowSetPoint.Text = SciNode.GF400LowSetpoint
        PMACSgroundfault.DefInstance.GF48HighSetpoint.Text = SciNode.GF48HighSetpoint
        PMACSgroundfault.DefInstance.GF48LowSetPoint.Text = SciNode.GF48LowSetpoint
    End Sub


    ''' <summary>
    ''' Spreads one shore reading over four forms: PMACSmain, PMACSextload, PMACSshore and
    ''' PMACSfaultlocation. Voltages use "#0.0" and currents and power "#0.00", so 375.26 V shows as
    ''' "375.3 V" and 0.5 A as "0.50 A"; unlike BusInitialize, negative values are shown as they
    ''' are.
    ''' </summary>
    Function ShoreInitialize(ByRef Shore As DataStructures.ShoreStation)

        PMACSmain.DefInstance.SSVdisplay.Text = Format(Shore.ShoreVoltage, "#0.0") & " V"
        PMACSmain.DefInstance.SSIdisplay.Text = Format(Shore.ShoreCurrent, "#0.00") & " A"
        ' The science node current box on the main form is filled from the shore current and
        ' marked "(Est.)"; ScienceInitialize writes the science voltage and power on that form but
        ' not this box.
        PMACSmain.DefInstance.SNIdisplay.Text = Format(Shore.ShoreCurrent, "#0.00") & " A (Est.)"
        PMACSmain.DefInstance.SSPdisplay.Text = Format(Shore.ShorePower, "#0.00") & " W"

        PMACSextload.DefInstance.ShoreVoltMV.Text = Format(Shore.ShoreVoltage, "#0.0") & " V"
        PMACSextload.DefInstance.ShoreCurrMV.Text = Format(Shore.ShoreCurrent, "#0.00") & " A"

        ' Only a ShoreState of exactly 1 reads as ON in lime; 0 or any other value shows the OFF
        ' text in red.
        If Shore.ShoreState = 1 Then
            PMACSshore.DefInstance.ShoreStatus.ForeColor = Color.Lime
            PMACSshore.DefInstance.ShoreStatus.Text = "Shore Power Supply is ON"
        Else
            PMACSshore.DefInstance.ShoreStatus.ForeColor = Color.Red
            PMACSshore.DefInstance.ShoreStatus.Text = "Shore Power Supply is OFF"
        End If

        PMACSshore.DefInstance.ShoreV.Text = Format(Shore.ShoreVoltage, "#0.0") & " V"
        PMACSshore.DefInstance.ShoreI.Text = Format(Shore.ShoreCurrent, "#0.00") & " A"
        ' The time constant appears with its unit in one box and as a bare value in ShoreTC.
        PMACSshore.DefInstance.ShoreTimeConstant.Text = Shore.ShoreTc & " Volts/Second"
        PMACSshore.DefInstance.ShoreTC.Text = Shore.ShoreTc

        ' The estimates come from the global two-dimensional x_est, row 0 read as voltage and row
        ' 1 as current, both at column 0. The "fixed" format gives at least one integer digit and
        ' two decimals, so 374.5 shows as "374.50 V".
        PMACSshore.DefInstance.ShoreVEst.Text = VB6.Format(x_est(0, 0), "fixed") & " V"
        PMACSshore.DefInstance.ShoreIEst.Text = VB6.Format(x_est(1, 0), "0.00") & " A"

        PMACSfaultlocation.DefInstance.ShoreV.Text = Format(Shore.ShoreVoltage, "#0.0") & " V"
        PMACSfaultlocation.DefInstance.ShoreI.Text = Format(Shore.ShoreCurrent, "#0.00") & " A"

        ' The fault location is computed only while RunFaultLocation is True; otherwise FLOutput
        ' keeps its last text.
        If RunFaultLocation = True Then
            ' XX holds the Double that FaultLocation returns for this same shore record; it goes
            ' into FLOutput by implicit conversion with no format, so every digit the conversion
            ' produces is shown.
            Dim XX As Double
            XX = FaultLocation(Shore)
            PMACSfaultlocation.DefInstance.FLOutput.Text = XX
        End If


    End Function

    ''' <summary>
    ''' Writes the science node voltage and power to the main form and its voltage and current to
    ''' the external-load form. SciVoltMV and SciCurrMV are also written by MVConverterInitialize
    ''' when converter A is off and B on, so whichever of the two runs later decides what those
    ''' boxes show.
    ''' </summary>
    Sub ScienceInitialize(ByRef SciNode As DataStructures.ScienceNode)

        PMACSmain.DefInstance.SNVdisplay.Text = Format(SciNode.SciVoltage, "#0.0") & " V"
        PMACSmain.DefInstance.SNPdisplay.Text = Format(SciNode.SciPower, "#0.00") & " W"

        PMACSextload.DefInstance.SciVoltMV.Text = Format(SciNode.SciVoltage, "#0.0") & " V"
        PMACSextload.DefInstance.SciCurrMV.Text = Format(SciNode.SciCurrent, "#0.00") & " A"

    End Sub

    ''' <summary>
    ''' Matches BusName exactly against five bus names; any other name changes nothing. Negative
    ''' voltage and current are shown as zero, but power is shown as it comes, so a current of -0.02
    ''' shows "0.00 A" while a power of -0.5 shows "-0.50 W".
    ''' </summary>
    Function BusInitialize(ByRef Busses As DataStructures.Bus)

        If Busses.BusName = "external/v400" Then
            If Busses.BusVoltage < 0 Then
                ' A negative reading prints "0.0 V", the same text as a true zero.
                PMACSextload.DefInstance.V_400.Text = Format(0, "0.0") & " V"
            Else
                PMACSextload.DefInstance.V_400.Text = Format(Busses.BusVoltage, "#0.0") & " V"
            End If
            If Busses.BusCurrent < 0 Then
                PMACSextload.DefInstance.I_400.Text = Format(0, "0.00") & " A"
            Else
                PMACSextload.DefInstance.I_400.Text = Format(Busses.BusCurrent, "##0.00") & " A"
            End If
            PMACSextload.DefInstance.Ext400VBusPower.Text = Format(Busses.BusPower, "#0.00") & " W"

        ElseIf Busses.BusName = "external/v48" Then
            If Busses.BusVoltage < 0 Then
                PMACSextload.DefInstance.V_48.Text = Format(0, "0.0") & " V"
            Else
                PMACSextload.DefInstance.V_48.Text = Format(Busses.BusVoltage, "#0.0") & " V"
            End If
            If Busses.BusCurrent < 0 Then
                PMACSextload.DefInstance.I_48.Text = Format(0, "0.00") & " A"
            Else
                PMACSextload.DefInstance.I_48.Text = Format(Busses.BusCurrent, "##0.00") & " A"
            End If
            PMACSextload.DefInstance.Ext48VBusPower.Text = Format(Busses.BusPower, "#0.00") & " W"

        ElseIf Busses.BusName = "internal/v48" Then
            If Busses.BusVoltage < 0 Then
                PMACS48Vintload.DefInstance.V_48Int.Text = Format(0, "0.0") & " V"
                ' The internal 48 V and 12 V bus voltages are mirrored onto the summary form's
                ' vBus(1) and vBus(0); their currents and power go only to the per-bus forms.
                PMACSintload.DefInstance.vBus(1).Text = Format(0, "0.0") & " V"
            Else
                PMACS48Vintload.DefInstance.V_48Int.Text = Format(Busses.BusVoltage, "#0.0") & " V"
                PMACSintload.DefInstance.vBus(1).Text = Format(Busses.BusVoltage, "#0.0") & " V"
            End If
            If Busses.BusCurrent < 0 Then
                PMACS48Vintload.DefInstance.I_48Int.Text = Format(0, "0.00") & " A"
            Else
                PMACS48Vintload.DefInstance.I_48Int.Text = Format(Busses.BusCurrent, "##0.00") & " A"
            End If
            PMACS48Vintload.DefInstance.Int48VBusPower.Text = Format(Busses.BusPower, "#0.00") & " W"

        ElseIf Busses.BusName = "internal/v12" Then

            If Busses.BusVoltage < 0 Then
                PMACS12Vintload.DefInstance.V_12Int.Text = Format(0, "0.0") & " V"
                PMACSintload.DefInstance.vBus(0).Text = Format(0, "0.0") & " V"
            Else
                PMACS12Vintload.DefInstance.V_12Int.Text = Format(Busses.BusVoltage, "#0.0") & " V"
                PMACSintload.DefInstance.vBus(0).Text = Format(Busses.BusVoltage, "#0.0") & " V"
            End If
            If Busses.BusCurrent < 0 Then
                PMACS12Vintload.DefInstance.I_12Int.Text = Format(0, "0.00") & " A"
            Else
                PMACS12Vintload.DefInstance.I_12Int.Text = Format(Busses.BusCurrent, "##0.00") & " A"
            End If
            PMACS12Vintload.DefInstance.Int12VBusPower.Text = Format(Busses.BusPower, "#0.00") & " W"

        ElseIf Busses.BusName = "internal/v5" Then
            If Busses.BusVoltage < 0 Then
                PMACS5Vintload.DefInstance.V_5Int.Text = Format(0, "0.0") & " V"
            Else
                PMACS5Vintload.DefInstance.V_5Int.Text = Format(Busses.BusVoltage, "#0.0") & " V"
            End If
            If Busses.BusCurrent < 0 Then
                PMACS5Vintload.DefInstance.I_5Int.Text = Format(0, "0.00") & " A"
            Else
                PMACS5Vintload.DefInstance.I_5Int.Text = Format(Busses.BusCurrent, "##0.00") & " A"
            End If
            PMACS5Vintload.DefInstance.Int5VBusPower.Text = Format(Busses.BusPower, "#0.00") & " W"
        End If

    End Function

    ''' <summary>
    ''' Shows one external load on the PMACSextload control arrays. Loadindex is 1-based and every
    ''' array is read at Loadindex - 1, so load 1 fills element 0 and load 8 element 7; Loadindex
    ''' must be at least 1 and within the arrays. The 400 V and 48 V sides follow the same rules on
    ''' their own fields.
    ''' </summary>
    Function LoadInitialize(ByRef Loads As DataStructures.Load)

        ' The switch tile colour comes from the switch flag S and the flag B: closed with B set is
        ' lime, closed without B is yellow, open with B set is red, or gray when Load400Error
        ' holds any text other than "" and "n/a", and open without B is yellow. For example S
        ' False, B True and an error text of "trip" gives gray.
        If Loads.Load400S = True Then
            PMACSextload.DefInstance.LoadSwitchClose_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadSwitchOpen_400(Loads.Loadindex - 1).Checked = False
            If Loads.Load400B = True Then
                PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Lime
            ElseIf Loads.Load400B = False Then
                PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Yellow
            End If
        ElseIf Loads.Load400S = False Then
            PMACSextload.DefInstance.LoadSwitchClose_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadSwitchOpen_400(Loads.Loadindex - 1).Checked = True
            If Loads.Load400B = True Then
                ' An error of "" or "n/a" both count as no error, so the tile goes red; VB's =
                ' also treats a Nothing string as "", which gives red as well.
                If Loads.Load400Error = "" Or Loads.Load400Error = "n/a" Then
                    PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Red
                Else
                    PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Gray
                End If
            ElseIf Loads.Load400B = False Then
                PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Yellow
            End If
        End If

        ' The deadface tile has no error shading: True checks Close and turns lime, False checks
        ' Open and turns red.
        If Loads.Load400D = True Then
            PMACSextload.DefInstance.LoadDeadfaceClose_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadDeadfaceOpen_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.Load_400Deadface(Loads.Loadindex - 1).BackColor = Color.Lime
        ElseIf Loads.Load400D = False Then
            PMACSextload.DefInstance.LoadDeadfaceClose_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadDeadfaceOpen_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.Load_400Deadface(Loads.Loadindex - 1).BackColor = Color.Red
        End If

        ' The 48 V switch follows the same colour rules as the 400 V switch, reading Load48S,
        ' Load48B and Load48Error.
        If Loads.Load48S = True Then
            PMACSextload.DefInstance.LoadSwitchClose_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadSwitchOpen_48(Loads.Loadindex - 1).Checked = False
            If Loads.Load48B = True Then
                PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Lime
            ElseIf Loads.Load48B = False Then
                PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Yellow
            End If
        ElseIf Loads.Load48S = False Then
            PMACSextload.DefInstance.LoadSwitchClose_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadSwitchOpen_48(Loads.Loadindex - 1).Checked = True
            If Loads.Load48B = True Then
                If Loads.Load48Error = "" Or Loads.Load48Error = "n/a" Then
                    PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Red
                Else
                    PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Gray
                End If
            ElseIf Loads.Load48B = False Then
                PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Yellow
            End If
        End If

        If Loads.Load48D = True Then
            PMACSextload.DefInstance.LoadDeadfaceClose_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadDeadfaceOpen_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.Load_48Deadface(Loads.Loadindex - 1).BackColor = Color.Lime
        ElseIf Loads.Load48D = False Then
            PMACSextload.DefInstance.LoadDeadfaceClose_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadDeadfaceOpen_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.Load_48Deadface(Loads.Loadindex - 1).BackColor = Color.Red
        End If


        ' Priority 1, 2 and 3 check High, Medium and Low; any other value leaves all three buttons
        ' as they were.
        If Loads.LoadPrior = 1 Then
            PMACSextload.DefInstance.LoadHigh(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadMedium(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadLow(Loads.Loadindex - 1).Checked = False
        ElseIf Loads.LoadPrior = 2 Then
            PMACSextload.DefInstance.LoadHigh(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadMedium(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadLow(Loads.Loadindex - 1).Checked = False
        ElseIf Loads.LoadPrior = 3 Then
            PMACSextload.DefInstance.LoadHigh(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadMedium(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadLow(Loads.Loadindex - 1).Checked = True
        End If

        ' The load label carries both names on two lines, the 400 V name first, joined by vbCrLf.
        PMACSextload.DefInstance.LabelLoad(Loads.Loadindex - 1).Text = Loads.Load400Name & vbCrLf & Loads.Load48Name
        PMACSextload.DefInstance.LoadID400(Loads.Loadindex - 1).Text = Loads.Load400Name
        PMACSextload.DefInstance.LoadID48(Loads.Loadindex - 1).Text = Loads.Load48Name
        ' Current limits are written unformatted, by implicit conversion to text.
        PMACSextload.DefInstance.LoadILimit400(Loads.Loadindex - 1).Text = Loads.Load400CurrentLimit
        PMACSextload.DefInstance.LoadILimit48(Loads.Loadindex - 1).Text = Loads.Load48CurrentLimit

        ' Negative currents are shown as "0.00 A", the same as a real zero.
        If Loads.Load400Current < 0 Then
            PMACSextload.DefInstance.Load_400I(Loads.Loadindex - 1).Text = Format(0, "0.00") & " A"
        Else
            PMACSextload.DefInstance.Load_400I(Loads.Loadindex - 1).Text = Format(Loads.Load400Current, "##0.00") & " A"
        End If
        If Loads.Load48Current < 0 Then
            PMACSextload.DefInstance.Load_48I(Loads.Loadindex - 1).Text = Format(0, "0.00") & " A"
        Else
            PMACSextload.DefInstance.Load_48I(Loads.Loadindex - 1).Text = Format(Loads.Load48Current, "##0.00") & " A"
        End If

    End Function

    ''' <summary>
    ''' Expects converter A at index 0 and B at index 1, each with at least six ConverterStages. The
    ''' pair of ConverterStatus values picks one of four branches; only exact 1/0 pairs match the
    ''' first three, so any other pair, such as 1 and 2, falls to the last branch and shows both
    ''' converters as OFF. Every branch writes the fault text for both input paths and both S2
    ''' boxes.
    ''' </summary>
    Function MVConverterInitialize(ByRef MVConverters() As DataStructures.MVConverter)
        Dim ii As Integer
        ' And evaluates both comparisons; the first three conditions exclude one another, so their
        ' order does not change which branch runs.
        If MVConverters(0).ConverterStatus = 1 And MVConverters(1).ConverterStatus = 0 Then 'A on, B off
            ' This branch leaves Line8's width and dash style untouched, so the line keeps
            ' whatever style the previous call set.
            PMACSextload.DefInstance.ConA.ForeColor = Color.Lime
            PMACSmvconverter.DefInstance.ConverterAStatus.Text = "Converter A is ON"
            PMACSmvconverter.DefInstance.ConverterBStatus.Text = "Converter B is OFF"
            PMACSmvconverter.DefInstance.MVConverterAStatus.Text = "ON"
            PMACSmvconverter.DefInstance.MVConverterBStatus.Text = "OFF"
            ' A ConverterOK of exactly 1 shows "No Fault" in yellow; anything else shows "Faulted"
            ' in red. The same test is repeated for both converters in every branch.
            If MVConverters(0).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Red
            End If
            If MVConverters(1).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Red
            End If
            PMACSmvconverter.DefInstance.ConverterAStatus.ForeColor = Color.Lime
            PMACSmvconverter.DefInstance.ConverterBStatus.ForeColor = Color.Red

            PMACSmvconverter.DefInstance.MVConverterAInputVDisplay.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAInputIDisplay.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterAOutputVDisplay.Text = Format(MVConverters(0).ConverterOutputVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAOutputIDisplay.Text = Format(MVConverters(0).ConverterOutputCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterBInputVDisplay.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBInputIDisplay.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") & " A"
            ' With B off, its input voltage and current are still shown but its outputs read
            ' "N/A"; the mirror branch below does the same for A.
            PMACSmvconverter.DefInstance.MVConverterBOutputVDisplay.Text = "N/A"
            PMACSmvconverter.DefInstance.MVConverterBOutputIDisplay.Text = "N/A"

            ' A ConverterS2Open of 1 puts "Close" in the S2 box and any other value "Open", in
            ' every branch.
            If MVConverters(0).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Open"
            End If
            If MVConverters(1).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Open"
            End If

            ' Stage readings are divided by 1000 before the "#0.0" format, so a stage value of
            ' 12345 shows as "12.3 V"; the loop reads stages 0 to 5, so each ConverterStages array
            ' needs six entries.
            For ii = 0 To 5
                PMACSmvconverter.DefInstance.MVConverterAStageVoltage(ii).Text = Format(MVConverters(0).ConverterStages(ii) / 1000, "#0.0") & " V"
                PMACSmvconverter.DefInstance.MVConverterBStageVoltage(ii).Text = "N/A"
            Next

        ElseIf MVConverters(0).ConverterStatus = 0 And MVConverters(1).ConverterStatus = 1 Then 'A off, B on
            ' With only B running, the external-load diagram marks A red and draws Line8 dashed at
            ' width 3.
            PMACSextload.DefInstance.ConA.ForeColor = Color.Red
            PMACSextload.DefInstance.Line8.BorderWidth = 3
            PMACSextload.DefInstance.Line8.BorderDashStyle = Drawing2D.DashStyle.Dash
            ' These overwrite the boxes ScienceInitialize fills, showing converter B's input
            ' voltage and current instead.
            PMACSextload.DefInstance.SciVoltMV.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") & " V"
            PMACSextload.DefInstance.SciCurrMV.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.ConverterBStatus.Text = "Converter B is ON"
            PMACSmvconverter.DefInstance.ConverterAStatus.Text = "Converter A is OFF"
            PMACSmvconverter.DefInstance.MVConverterAStatus.Text = "OFF"
            PMACSmvconverter.DefInstance.MVConverterBStatus.Text = "ON"
            If MVConverters(0).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Red
            End If
            If MVConverters(1).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Red
            End If
            PMACSmvconverter.DefInstance.ConverterBStatus.ForeColor = Color.Lime
            PMACSmvconverter.DefInstance.ConverterAStatus.ForeColor = Color.Red
            PMACSmvconverter.DefInstance.MVConverterBInputVDisplay.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBInputIDisplay.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterBOutputVDisplay.Text = Format(MVConverters(1).ConverterOutputVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBOutputIDisplay.Text = Format(MVConverters(1).ConverterOutputCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterAInputVDisplay.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAInputIDisplay.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterAOutputVDisplay.Text = "N/A"
            PMACSmvconverter.DefInstance.MVConverterAOutputIDisplay.Text = "N/A"

            If MVConverters(0).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Open"
            End If
            If MVConverters(1).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Open"
            End If

            For ii = 0 To 5
                PMACSmvconverter.DefInstance.MVConverterBStageVoltage(ii).Text = Format(MVConverters(1).ConverterStages(ii) / 1000, "#0.0") & " V"
                PMACSmvconverter.DefInstance.MVConverterAStageVoltage(ii).Text = "N/A"
            Next

        ElseIf MVConverters(0).ConverterStatus = 1 And MVConverters(1).ConverterStatus = 1 Then 'A&B on
            ' With both running, Line8 is drawn solid at width 3.
            PMACSextload.DefInstance.ConA.ForeColor = Color.Lime
            PMACSextload.DefInstance.Line8.BorderWidth = 3
            PMACSextload.DefInstance.Line8.BorderDashStyle = Drawing2D.DashStyle.Solid
            PMACSmvconverter.DefInstance.ConverterBStatus.ForeColor = Color.Lime
            PMACSmvconverter.DefInstance.ConverterAStatus.ForeColor = Color.Lime
            PMACSmvconverter.DefInstance.ConverterAStatus.Text = "Converter A is ON"
            PMACSmvconverter.DefInstance.ConverterBStatus.Text = "Converter B is ON"
            PMACSmvconverter.DefInstance.MVConverterAStatus.Text = "ON"
            PMACSmvconverter.DefInstance.MVConverterBStatus.Text = "ON"

            If MVConverters(0).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Red
            End If
            If MVConverters(1).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Red
            End If
            PMACSmvconverter.DefInstance.MVConverterAInputVDisplay.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAInputIDisplay.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterAOutputVDisplay.Text = Format(MVConverters(0).ConverterOutputVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAOutputIDisplay.Text = Format(MVConverters(0).ConverterOutputCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterBInputVDisplay.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBInputIDisplay.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterBOutputVDisplay.Text = Format(MVConverters(1).ConverterOutputVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBOutputIDisplay.Text = Format(MVConverters(1).ConverterOutputCurrent, "##0.00") & " A"

            If MVConverters(0).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Open"
            End If
            If MVConverters(1).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Open"
            End If

            For ii = 0 To 5
                PMACSmvconverter.DefInstance.MVConverterAStageVoltage(ii).Text = Format(MVConverters(0).ConverterStages(ii) / 1000, "#0.0") & " V"
                PMACSmvconverter.DefInstance.MVConverterBStageVoltage(ii).Text = Format(MVConverters(1).ConverterStages(ii) / 1000, "#0.0") & " V"
            Next

        Else  'Both are Off
            ' With both off, Line8 is set dashed but its width is not set, so it keeps the width
            ' an earlier call gave it.
            PMACSextload.DefInstance.ConA.ForeColor = Color.Red
            PMACSextload.DefInstance.Line8.BorderDashStyle = Drawing2D.DashStyle.Dash
            PMACSmvconverter.DefInstance.ConverterBStatus.ForeColor = Color.Red
            PMACSmvconverter.DefInstance.ConverterAStatus.ForeColor = Color.Red
            PMACSmvconverter.DefInstance.ConverterAStatus.Text = "Converter A is OFF"
            PMACSmvconverter.DefInstance.ConverterBStatus.Text = "Converter B is OFF"
            PMACSmvconverter.DefInstance.MVConverterAStatus.Text = "OFF"
            PMACSmvconverter.DefInstance.MVConverterBStatus.Text = "OFF"

            If MVConverters(0).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterAInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterAInputPath.ForeColor = Color.Red
            End If
            If MVConverters(1).ConverterOK = 1 Then
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "No Fault"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Yellow
            Else
                PMACSmvconverter.DefInstance.MVConverterBInputPath.Text = "Faulted"
                PMACSmvconverter.DefInstance.MVConverterBInputPath.ForeColor = Color.Red
            End If

            ' Unlike the single-converter branches, nothing is replaced by "N/A" here: all inputs,
            ' outputs and stages of both converters are shown even though both are off.
            PMACSmvconverter.DefInstance.MVConverterAInputVDisplay.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAInputIDisplay.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterAOutputVDisplay.Text = Format(MVConverters(0).ConverterOutputVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterAOutputIDisplay.Text = Format(MVConverters(0).ConverterOutputCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterBInputVDisplay.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBInputIDisplay.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") & " A"
            PMACSmvconverter.DefInstance.MVConverterBOutputVDisplay.Text = Format(MVConverters(1).ConverterOutputVoltage, "#0.0") & " V"
            PMACSmvconverter.DefInstance.MVConverterBOutputIDisplay.Text = Format(MVConverters(1).ConverterOutputCurrent, "##0.00") & " A"

            If MVConverters(0).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2A.Text = "Open"
            End If
            If MVConverters(1).ConverterS2Open = 1 Then
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Close"
            Else
                PMACSmvconverter.DefInstance.MVConverterS2B.Text = "Open"
            End If


            For ii = 0 To 5
                PMACSmvconverter.DefInstance.MVConverterAStageVoltage(ii).Text = Format(MVConverters(0).ConverterStages(ii) / 1000, "#0.0") & " V"
                PMACSmvconverter.DefInstance.MVConverterBStageVoltage(ii).Text = Format(MVConverters(1).ConverterStages(ii) / 1000, "#0.0") & " V"
            Next
        End If

    End Function

    ''' <summary>
    ''' Shows one internal 48 V load on two forms, PMACS48Vintload and PMACSintload, with identical
    ''' writes to each. Elements are chosen by Loadindex - 10, so Loadindex 10 fills element 0 and
    ''' 16 fills element 6; Loadindex must be 10 or more.
    ''' </summary>
    Function IntLoad48Initialize(ByRef IntLoads As DataStructures.IntLoad48)
        ' Unlike external loads there is no second flag and no yellow: a closed switch is lime, an
        ' open one red, or gray when LoadError holds text other than "" and "n/a".
        If IntLoads.Load48S = True Then
            PMACS48Vintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = True
            PMACS48Vintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = False
            PMACS48Vintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Lime
            PMACSintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = True
            PMACSintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = False
            PMACSintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Lime
        Else
            If IntLoads.LoadError = "" Or IntLoads.LoadError = "n/a" Then
                PMACS48Vintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Red
                PMACSintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Red
            Else
                PMACS48Vintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Gray
                PMACSintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Gray
            End If
            ' The open state sets the tile colour before the buttons, the reverse of the closed
            ' state, with the same end result on both forms.
            PMACS48Vintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = False
            PMACS48Vintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = True
            PMACSintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = False
            PMACSintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = True
        End If
        ' The name goes to both the label and the ID box on each form.
        PMACS48Vintload.DefInstance.LabelIntLoad48(IntLoads.Loadindex - 10).Text = IntLoads.LoadName
        PMACS48Vintload.DefInstance.LoadID48Int(IntLoads.Loadindex - 10).Text = IntLoads.LoadName
        PMACSintload.DefInstance.LabelIntLoad48(IntLoads.Loadindex - 10).Text = IntLoads.LoadName
        PMACSintload.DefInstance.LoadID48Int(IntLoads.Loadindex - 10).Text = IntLoads.LoadName
        ' Negative currents are shown as zero on both forms.
        If IntLoads.LoadCurrent < 0 Then
            PMACS48Vintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(0, "0.00") & " A"
            PMACSintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(0, "0.00") & " A"
        Else
            PMACS48Vintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(IntLoads.LoadCurrent, "##0.00") & " A"
            PMACSintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(IntLoads.LoadCurrent, "##0.00") & " A"
        End If
        ' The limit goes in unformatted on both forms.
        PMACS48Vintload.DefInstance.Int48ILimit(IntLoads.Loadindex - 10).Text = IntLoads.LoadCurrentLimit
        PMACSintload.DefInstance.Int48ILimit(IntLoads.Loadindex - 10).Text = IntLoads.LoadCurrentLimit

    End Function


    ''' <summary>
    ''' Works like IntLoad48Initialize with the offset 3: Loadindex 3 fills element 0 and 9 fills
    ''' element 6, on PMACS12Vintload and PMACSintload alike.
    ''' </summary>
    Function IntLoad12Initialize(ByRef IntLoads As DataStructures.IntLoad12)
        If IntLoads.Load12S = True Then
            PMACS12Vintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = True
            PMACS12Vintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = False
            PMACS12Vintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Lime
            PMACSintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = True
            PMACSintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = False
            PMACSintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Lime
        Else
            If IntLoads.LoadError = "" Or IntLoads.LoadError = "n/a" Then
                PMACS12Vintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Red
                PMACSintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Red
            Else
                PMACS12Vintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Gray
                PMACSintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Gray
            End If
            PMACS12Vintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = False
            PMACS12Vintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = True
            PMACSintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = False
            PMACSintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = True
        End If
        PMACS12Vintload.DefInstance.LabelIntLoad12(IntLoads.Loadindex - 3).Text = IntLoads.LoadName
        PMACS12Vintload.DefInstance.LoadID12Int(IntLoads.Loadindex - 3).Text = IntLoads.LoadName
        PMACSintload.DefInstance.LabelIntLoad12(IntLoads.Loadindex - 3).Text = IntLoads.LoadName
        PMACSintload.DefInstance.LoadID12Int(IntLoads.Loadindex - 3).Text = IntLoads.LoadName
        If IntLoads.LoadCurrent < 0 Then
            PMACS12Vintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(0, "0.00") & " A"
            PMACSintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(0, "0.00") & " A"
        Else
            PMACS12Vintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(IntLoads.LoadCurrent, "##0.00") & " A"
            PMACSintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(IntLoads.LoadCurrent, "##0.00") & " A"
        End If
        PMACS12Vintload.DefInstance.Int12ILimit(IntLoads.Loadindex - 3).Text = IntLoads.LoadCurrentLimit
        PMACSintload.DefInstance.Int12ILimit(IntLoads.Loadindex - 3).Text = IntLoads.LoadCurrentLimit

    End Function


    ''' <summary>
    ''' Works like IntLoad48Initialize with the offset 1, so Loadindex 1 fills element 0 on
    ''' PMACS5Vintload and PMACSintload.
    ''' </summary>
    Function IntLoad5Initialize(ByRef IntLoads As DataStructures.IntLoad5)
        If IntLoads.Load5S = True Then
            PMACS5Vintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = True
            PMACS5Vintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = False
            PMACS5Vintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Lime
            PMACSintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = True
            PMACSintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = False
            PMACSintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Lime
        Else
            If IntLoads.LoadError = "" Or IntLoads.LoadError = "n/a" Then
                PMACS5Vintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Red
                PMACSintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Red
            Else
                PMACS5Vintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Gray
                PMACSintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Gray
            End If
            PMACS5Vintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = False
            PMACS5Vintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = True
            PMACSintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = False
            PMACSintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = True
        End If
        PMACS5Vintload.DefInstance.LabelIntLoad5(IntLoads.Loadindex - 1).Text = IntLoads.LoadName
        PMACS5Vintload.DefInstance.LoadID5Int(IntLoads.Loadindex - 1).Text = IntLoads.LoadName
        PMACSintload.DefInstance.LabelIntLoad5(IntLoads.Loadindex - 1).Text = IntLoads.LoadName
        PMACSintload.DefInstance.LoadID5Int(IntLoads.Loadindex - 1).Text = IntLoads.LoadName
        If IntLoads.LoadCurrent < 0 Then
            PMACS5Vintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(0, "0.00") & " A"
            PMACSintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(0, "0.00") & " A"
        Else
            PMACS5Vintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(IntLoads.LoadCurrent, "##0.00") & " A"
            PMACSintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(IntLoads.LoadCurrent, "##0.00") & " A"
        End If
        PMACS5Vintload.DefInstance.Int5ILimit(IntLoads.Loadindex - 1).Text = IntLoads.LoadCurrentLimit
        PMACSintload.DefInstance.Int5ILimit(IntLoads.Loadindex - 1).Text = IntLoads.LoadCurrentLimit

    End Function

    ''' <summary>
    ''' Only formats the global PowerWet and PowerDry totals, so 12.5 shows "12.50 W"; nothing here
    ''' computes them, so they show whatever was last stored.
    ''' </summary>
    Sub IntLoadPowerInitialize()
        PMACSintload.DefInstance.WetHousePower.Text = Format(PowerWet, "#0.00") & " W"
        PMACSintload.DefInstance.DryHousePower.Text = Format(PowerDry, "#0.00") & " W"
    End Sub


    ''' <summary>
    ''' Averages each sensor's row of the global Sensors buffer, which holds sensornum rows of
    ''' SensorFilterLength samples, into FilteredSensors(ii). A zero sample marks the end of a row's
    ''' data, so only the samples before the first zero are averaged. With SensorFilterLength 5 and
    ''' a row 20.1, 20.3, 0, 0, 0, the sum stops at jj = 2 and the average is 40.4 / 2 = 20.2.
    ''' </summary>
    Sub SensorFiltering()
        Dim ii, jj As Integer
        Dim temp As Double
        Dim avg As Double
        temp = 0
        avg = 0

        For ii = 0 To sensornum - 1
            For jj = 0 To SensorFilterLength - 1
                ' A real reading of exactly 0 also ends the row, and every sample after it is left
                ' out.
                If Sensors(ii, jj).SensorValue = 0 Then
                    Exit For
                Else
                    temp = temp + Sensors(ii, jj).SensorValue
                End If
            Next
            ' After Exit For, jj is the count of samples summed; when no zero is met, a VB For
            ' loop leaves jj one past its limit, which is SensorFilterLength, so the divisor is
            ' again the count.
            avg = temp / jj
            ' Name and unit are copied from column 0 of the row, so that sample's fields stand for
            ' the whole row.
            FilteredSensors(ii).SensorName = Sensors(ii, 0).SensorName
            FilteredSensors(ii).SensorUnit = Sensors(ii, 0).SensorUnit
            FilteredSensors(ii).SensorValue = avg
            ' temp is reset per sensor so one row's sum does not carry into the next.
            temp = 0
        Next

    End Sub

    ''' <summary>
    ''' Turns a count of seconds since 1970-01-01 00:00 plus a microsecond part into "yyyy.MM.dd
    ''' HH:mm:ss.fff" text, with no time-zone shift. Both arguments are ByRef but neither is
    ''' changed.
    ''' </summary>
    Function ConvertTime(ByRef Seconds As Integer, ByRef Microseconds As Integer) As String

        Dim tempstring, tempdate, temptime As String
        Dim mydate As Date
        Dim myseconds, mymicroseconds As String
        Dim holdmicro As Integer

        ' The date from DateAdd is stored in a String, so it passes through the current culture's
        ' date text; DateValue and TimeValue below parse that text back under the same culture.
        tempstring = DateAdd(DateInterval.Second, Seconds, DateSerial(1970, 1, 1))
        'Microseconds are shown as whole milliseconds, three digits after the dot
        holdmicro = Microseconds \ 1000
        ' The "000" pattern pads to three digits, so a zero fraction shows as "000".
        mymicroseconds = Format(holdmicro, "000")
        ' DateValue keeps only the date part of the text, which is then reformatted with dots and
        ' a four-digit year.
        tempdate = DateValue(tempstring)
        mydate = CType(tempdate, Date)
        tempdate = Format(mydate, "yyyy.MM.dd")
        temptime = TimeValue(tempstring)
        ' ShortTime has no seconds, so the seconds are taken here and appended; "0#" pads them to
        ' two digits, so 5 becomes "05".
        myseconds = Second(CType(temptime, Date))
        myseconds = Format(CType(myseconds, Double), "0#")
        temptime = FormatDateTime(CType(temptime, Date), DateFormat.ShortTime)
        ' Example: Seconds 86461 and Microseconds 4567 give "1970.01.02   00:01:01.004", because
        ' ShortTime prints 24-hour hours and minutes.
        ConvertTime = tempdate & "   " & temptime & ":" & myseconds & "." & mymicroseconds

    End Function
    '**********************************************************************************************************
    '***** NOTE: LoadDataVersionWithCriticalCodeProtected() must have critical (thread safe) section   *****
    '*****       protected as the main thread will call it as well as LoadDataWorkerThread below.      *****
    Sub LoadDataWorkerThread()
        ' Runs without end on its own thread: each pass takes lockCriticalCodeCount only long
        ' enough to read wantToInvokeSoapLoadDataMethod and clear ChildThreadHasGotNewValues,
        ' releases it, then calls LoadDataVersionWithCriticalCodeProtected outside the lock, which
        ' takes the lock again only for its publishing step. The only way out of the loop is the
        ' lock timeout.
        Dim errMessage As String
        Dim ElapsedTime As Double
        Dim StartTime As Double
        Dim tempvalbooleanrtn1 As Boolean
        Dim tempstringovflowchk As String
        Dim returnedValueIsObject As Object
        Dim returnedValueOrError As Integer
        ' Receives the ByRef argument of LoadDataVersionWithCriticalCodeProtected, which never
        ' reads or sets it.
        Dim myReturnedValueThatWeDoNotCareAbout As Integer
        tempstringovflowchk = ""
        Do
            ' The timeout clock restarts on every pass, so the 30-second limit applies to each
            ' wait, not to the thread's life.
            StartTime = Microsoft.VisualBasic.DateAndTime.Timer
            ' CompareExchange stores 1 only when the count is 0 and returns the old value, so the
            ' loop keeps trying until this thread is the one that moved it from 0 to 1.
            Do While (System.Threading.Interlocked.CompareExchange(Variables.lockCriticalCodeCount, 1, 0) <> 0)
                ' Timer counts seconds since midnight, so the difference is taken modulo 86400
                ' to carry a wait across midnight, here and in the matching wait in
                ' LoadDataVersionWithCriticalCodeProtected.
                ElapsedTime = (Microsoft.VisualBasic.DateAndTime.Timer - StartTime + 86400) Mod 86400
                ' After 30 seconds a message box is shown, which blocks this thread until OK is
                ' pressed; then Exit Sub ends the worker, so no further background fetches run.
                If ElapsedTime > 30 Then
                    errMessage = "Error in Sub LoadDataWorkerThread() that is in a child thread." & vbCrLf & vbCrLf
                    errMessage = errMessage & "Should never occur." & vbCrLf
                    errMessage = errMessage & "Critical thread safe code has been locked for more than 30 seconds." & vbCrLf
                    returnedValueOrError = MsgBox(errMessage, MsgBoxStyle.OkOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization")
                    ' The 9999 marker is set before leaving, so the failure is still visible in
                    ' globalLastReqestSoapCount after the thread has ended.
                    Variables.globalLastReqestSoapCount = 9999
                    Exit Sub
                End If
            Loop
            ' The flag is copied while the lock is held, so the test below and the clearing of
            ' ChildThreadHasGotNewValues use one value even if another thread changes the flag
            ' afterwards.
            tempvalbooleanrtn1 = Variables.wantToInvokeSoapLoadDataMethod
            ' ChildThreadHasGotNewValues is cleared only when a fetch is about to run; the fetch
            ' sets it again from its results.
            If tempvalbooleanrtn1 = True Then Variables.ChildThreadHasGotNewValues = False
            ' Decrement brings the count back from 1 to 0, letting the other side's
            ' compare-exchange succeed.
            System.Threading.Interlocked.Decrement(Variables.lockCriticalCodeCount) 'resume others executing thread safe critical code sections
            ' When the flag is False the pass does nothing more and the loop returns at once to
            ' take the lock again.
            If tempvalbooleanrtn1 = True Then
                Try
                    'Get science node and shore power supply data ********
                    returnedValueIsObject = LoadDataVersionWithCriticalCodeProtected(myReturnedValueThatWeDoNotCareAbout)
                Catch ex As Exception
                    ' A failed fetch is beeped and written to the trace rather than shown in a
                    ' box, and the loop carries on with the next pass.
                    Beep()
                    errMessage = "Error in getting Load Data over network." & vbCrLf & vbCrLf
                    errMessage = errMessage & "Possible reasons include the following:" & vbCrLf
                    errMessage = errMessage & "1. Server could be offline." & vbCrLf
                    errMessage = errMessage & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
                    errMessage = errMessage & "Exact text of exception error information is as follows:" & vbCrLf
                    ' ex.ToString includes the exception type, message and stack trace.
                    errMessage = errMessage & ex.ToString 'Error information text returned by Visual Basic.Net
                    ' Trace.WriteLine sends the text to the configured trace listeners.
                    System.Diagnostics.Trace.WriteLine(errMessage)
                End Try
            End If
        Loop
    End Sub
    '*****************************************************************************************
    '*****************************************************************************************
    '***** NOTE: LoadDataVersionWithCriticalCodeProtected() must have critical (thread safe) section   *****
    '*****       protected as the main thread will call it as well as LoadDataWorkerThread below.      *****
    Function LoadDataVersionWithCriticalCodeProtected(ByRef Y As Integer)
        'This sub transfers necessary data from the database into global data structures through web service
        'Initiates all loads and busses, and the science node and shore power supply
        Dim extLoadList As edu.bellanex.calveto.aloha.loadListType, intLoadList As edu.bellanex.calveto.aloha.loadListType
        ' These locals receive the service replies; one not fetched in this pass keeps its default
        ' value, and that default is what the publishing step writes to the globals. Y is never
        ' used, and as the function has no return type and assigns no result, callers receive
        ' Nothing.
        Dim busList As edu.bellanex.calveto.aloha.busListType
        Dim mvData As edu.bellanex.calveto.aloha.mvType
        Dim spsData As edu.bellanex.calveto.aloha.spsType
        Dim sensorList As edu.bellanex.calveto.aloha.sensorListType
        Dim l2 As String
        Dim m2 As String
        Dim ElapsedTime As Double
        Dim StartTime As Double
        Dim errMessage As String
        Dim returnedValueOrError As Integer

        '*************************************************************************
        '*****Get technical data for Load node from Global Node Power Controller *****
        '*************************************************************************
        Dim myNodePowerControllerService As New edu.bellanex.calveto.aloha.load_service
        ' Only an NPCState of exactly 1 lets the load, bus, sensor and MV queries below run; a
        ' failed status query sets it to 0 so they are skipped.
        Try
            Variables.NPCState = myNodePowerControllerService.getNPCState()
            Variables.globalNPCStatus = True
        Catch ex As Exception
            Variables.globalNPCStatus = False
            Variables.NPCState = 0
            Beep()
            ' errMessage starts as Nothing, and & treats Nothing as empty text, so the first error
            ' line starts the message.
            errMessage = errMessage & "Error in getting Node Power Controller status over network in Function LoadDataVersionWithCriticalCodeProtected()....." & vbCrLf & vbCrLf
            errMessage = errMessage & "Possible reasons include the following:" & vbCrLf
            errMessage = errMessage & "1. Server could be offline." & vbCrLf
            errMessage = errMessage & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
            errMessage = errMessage & "Exact text of exception error information is as follows:" & vbCrLf
            errMessage = errMessage & ex.ToString & vbCrLf 'Error information text returned by Visual Basic.Net
            ' 9999 is written to globalLastReqestSoapCount on every failure in this function, but
            ' see the assignment after all requests below.
            Variables.globalLastReqestSoapCount = 9999
        End Try
        Try
            ' PSCState plays the same role for the shore request: only exactly 1 lets getSPS run.
            Variables.PSCState = myNodePowerControllerService.getPSCState()
            Variables.globalPSCStatus = True
        Catch ex As Exception
            Variables.globalPSCStatus = False
            Variables.PSCState = 0
            Beep()
            errMessage = errMessage & "Error in getting Power Supply Controller status over network in Function LoadDataVersionWithCriticalCodeProtected()....." & vbCrLf & vbCrLf
            errMessage = errMessage & "Possible reasons include the following:" & vbCrLf
            errMessage = errMessage & "1. Server could be offline." & vbCrLf
            errMessage = errMessage & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
            errMessage = errMessage & "Exact text of exception error information is as follows:" & vbCrLf
            errMessage = errMessage & ex.ToString & vbCrLf 'Error information text returned by Visual Basic.Net
            Variables.globalLastReqestSoapCount = 9999
        End Try
        ' Both status errors gather in errMessage, so it is logged once, after both queries.
        If errMessage <> "" Then System.Diagnostics.Trace.WriteLine(errMessage)
        ' wantPauseLoadDataThread forces NPCState to 0 after the query, which skips the load-side
        ' requests and clears their flags, while the shore supply is still fetched when PSCState
        ' is 1.
        If wantPauseLoadDataThread = True Then Variables.NPCState = 0  'A workaround to skip testing Load hardware
        Try

            If Variables.NPCState = 1 Then
                Try
                    'Request XML data from the server
                    'NOTE: LoadDataVersionWithCriticalCodeProtected() must have critical (thread safe) section   *****
                    '*****       protected as the main thread will call it as well as LoadDataWorkerThread below.      *****
                    Try
                        ' Each resource has its own Try, so one failed request does not stop the
                        ' others; its Got flag turns False and its local keeps the default value.
                        ' l2 holds the resource path of the request in progress.
                        l2 = "/1/external"
                        extLoadList = myNodePowerControllerService.getLoads(l2)
                        Variables.GotExtLoadData = True
                    Catch
                        Variables.GotExtLoadData = False
                        Beep()
                        'component, resource "/1/external"
                        Variables.globalLastReqestSoapCount = 9999
                    End Try
                    Try
                        l2 = "/1/internal"
                        intLoadList = myNodePowerControllerService.getLoads(l2)
                        Variables.GotIntLoadData = True
                    Catch
                        Variables.GotIntLoadData = False
                        Beep()
                        'component, resource "/1/internal"
                        Variables.globalLastReqestSoapCount = 9999
                    End Try
                    Try
                        l2 = "/1/bus"
                        busList = myNodePowerControllerService.getBuses(l2)
                        Variables.GotBusData = True
                    Catch
                        Variables.GotBusData = False
                        Beep()
                        'component, resource "/1/bus"
                        Variables.globalLastReqestSoapCount = 9999
                    End Try
                    Try
                        l2 = "/1/sensor"
                        sensorList = myNodePowerControllerService.getSensors(l2)
                        Variables.GotSensorData = True
                    Catch
                        Variables.GotSensorData = False
                        Beep()
                        Variables.globalLastReqestSoapCount = 9999
                    End Try
                    Try
                        l2 = "/1/mv"
                        mvData = myNodePowerControllerService.getMV(l2)
                        Variables.GotMVData = True
                    Catch
                        Variables.GotMVData = False
                        Beep()
                        Variables.globalLastReqestSoapCount = 9999
                    End Try
                    ' Or evaluates all five flags; the science flag is True when at least one of
                    ' the five requests succeeded in this pass, even if the other four failed.
                    If Variables.GotExtLoadData = True Or Variables.GotIntLoadData = True Or Variables.GotBusData = True Or Variables.GotSensorData = True Or Variables.GotMVData = True Then
                        'If we get here, then guarantee that there has been changes in at least one of the above globals.
                        Variables.ChildThreadHasGotNewScienceValues = True
                    Else
                        'If we get here, then there has been no changes with any of the above globals.
                        Variables.ChildThreadHasGotNewScienceValues = False
                    End If
                Catch
                    ' This outer handler is reached only by an exception outside the five inner
                    ' Try blocks, and it clears the science flag.
                    Variables.ChildThreadHasGotNewScienceValues = False
                    Beep()
                    Variables.globalLastReqestSoapCount = 9999
                End Try
            Else
                ' When the node controller does not report 1, every load-side flag is cleared, so
                ' the flags agree with the unfetched locals published below.
                Variables.GotExtLoadData = False
                Variables.GotIntLoadData = False
                Variables.GotBusData = False
                Variables.GotSensorData = False
                Variables.GotMVData = False
                Variables.ChildThreadHasGotNewScienceValues = False
            End If

            If Variables.PSCState = 1 Then
                'Request XML data from the server
                '*****************Waiting for SPS XML File from Shore Power Supply Controller**************
                Try
                    l2 = "/psc"
                    ' The shore request sets the shore flag and GotShoreData together; on failure
                    ' both are False.
                    spsData = myNodePowerControllerService.getSPS(l2)
                    Variables.ChildThreadHasGotNewShoreValues = True
                    Variables.GotShoreData = True
                Catch
                    Variables.ChildThreadHasGotNewShoreValues = False
                    Variables.GotShoreData = False
                    Beep()
                    Variables.globalLastReqestSoapCount = 9999
                End Try
                '**********************************************************************************************
            Else
                Variables.ChildThreadHasGotNewShoreValues = False
                Variables.GotShoreData = False
            End If

            ' This runs after every request of the pass, so a 9999 written by a failed request
            ' above is replaced here; only the 9999 writes in the lock checks below survive to the
            ' caller.
            Variables.globalLastReqestSoapCount = Variables.globalRequestSoapRotateCount
            ' The combined flag is True when either side has data. Only when neither does is
            ' wantToInvokeSoapLoadDataMethod set, so the worker asks again on its next pass; when
            ' data arrived, that flag is left as it was.
            If Variables.ChildThreadHasGotNewShoreValues = True Or Variables.ChildThreadHasGotNewScienceValues = True Then
                'Implying that at least some data changed in one of the sub-function calls above.
                Variables.ChildThreadHasGotNewValues = True
            Else
                'In this case means NO data changed in any of the sub-function calls above.
                Variables.ChildThreadHasGotNewValues = False
                Variables.wantToInvokeSoapLoadDataMethod = True
            End If
            'All tasks complete and about to exit.

        Catch
            'Error handling code comes here
        End Try

        '***** 012807 New code resides below - Start
        'This part of the code protects the write to common global variables that the main thread may attempt to
        'read at the same time.

        'The following 3 lines of code are functionally redundant to the section including the STOP WATCH below.
        'That being said, both are being included in this version as a test of the entire system.
        'The "lockCriticalCodeCount" will ensure only one thread executes the critical code section at any time.
        'The redundant code below is used only for possible debugging purposes to trap any possible problems with this
        'thread synchronization code.
        'Start *****
        StartTime = Microsoft.VisualBasic.DateAndTime.Timer
        ' Waits until the count can be moved from zero to one in a single step before publishing.
        ' After 30 seconds it reports, sets the 9999 failure marker and jumps to Cleanup3. That
        ' skips the writes without taking the count, so the count is left as it was.
        Do While (System.Threading.Interlocked.CompareExchange(Variables.lockCriticalCodeCount, 1, 0) <> 0)
            ElapsedTime = (Microsoft.VisualBasic.DateAndTime.Timer - StartTime + 86400) Mod 86400
            ' The message box blocks whichever thread is running this call until OK is pressed,
            ' and the function then returns without publishing.
            If ElapsedTime > 30 Then
                errMessage = "Error in Sub LoadDataVersionWithCriticalCodeProtected()." & vbCrLf & vbCrLf
                errMessage = errMessage & "Should never occur.  TIMEOUT." & vbCrLf
                errMessage = errMessage & "Critical thread safe code has been locked for more than 30 seconds." & vbCrLf
                returnedValueOrError = MsgBox(errMessage, MsgBoxStyle.OkOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization")
                Variables.globalLastReqestSoapCount = 9999
                GoTo Cleanup3
            End If
        Loop
        'End **********************

        ' After taking the count it must be exactly 1; any other value means another thread
        ' entered at the same moment. The message is shown, but the writes below still go ahead.
        If Variables.lockCriticalCodeCount <> 1 Then
            'Stopping the program in debug mode here should never occur (as should never get here).
            errMessage = "Error in Sub LoadDataVersionWithCriticalCodeProtected()." & vbCrLf & vbCrLf
            errMessage = errMessage & "Should never occur." & vbCrLf
            errMessage = errMessage & "Value of lockCriticalCodeCount =" & vbCrLf
            errMessage = errMessage & Str(Variables.lockCriticalCodeCount)
            errMessage = errMessage & "Should only be 1 here." & vbCrLf & vbCrLf
            errMessage = errMessage & "This must be a flaw in thread critical code section logic." & vbCrLf
            errMessage = errMessage & "The code fix to avoid thread conflict does NOT work!!!" & vbCrLf
            returnedValueOrError = MsgBox(errMessage, MsgBoxStyle.OkOnly, "Error In Critical Code Section For Thread Synchronization")
            Variables.globalLastReqestSoapCount = 9999
        End If

        'FYI:  This was added to reduce thread conflict.
        'Start new code block on Jan 3, 2007.
        Variables.globalExtLoadListType = extLoadList
        ' Together with the line above, these six writes replace every published reply in one
        ' locked step, so a reader holding the lock sees a single pass's set; a source not fetched
        ' this pass publishes its local's default rather than keeping the last good reply.
        Variables.globalIntLoadListType = intLoadList
        Variables.globalBusListType = busList
        Variables.globalSensorListType = sensorList
        Variables.globalMVType = mvData
        Variables.globalSpsType = spsData
        'End new code block on Jan 3, 2007.

        System.Threading.Interlocked.Decrement(Variables.lockCriticalCodeCount) 'resume others executing thread safe critical code sections
Cleanup3:
        'End 011807 New code resides above.
    End Function
    '*****************************************************************************************
    '*****************************************************************************************
    Function DefaultData(ByRef Y As Integer)
        ' Sends a fixed set of state changes chosen by Y: 1 covers external loads 1 to 8 on both
        ' voltages, 2 covers internal loads 1 to 16, 3, 4 and 5 cover subsets of the internal
        ' ones, and any other Y sends nothing. Requests go one by one through one proxy; an
        ' exception from setLoad is not caught here, so it ends the run and leaves later loads
        ' unsent. The function returns Nothing.
        Dim ii As Integer
        Dim loadNumber As String
        Dim message As String
        Dim loadService As edu.bellanex.calveto.aloha.load_service
        Dim loadUpdateObject As edu.bellanex.calveto.aloha.loadUpdateType
        Dim loadUpdateObject2 As edu.bellanex.calveto.aloha.loadUpdateType
        loadService = New edu.bellanex.calveto.aloha.load_service
        ' The two update objects are reused across requests, so any field not set before a call
        ' keeps its earlier value; loadUpdateObject2's name and current_limit are never set at
        ' all.
        loadUpdateObject = New edu.bellanex.calveto.aloha.loadUpdateType
        loadUpdateObject2 = New edu.bellanex.calveto.aloha.loadUpdateType

        If Y = 1 Then
            '*Set all switches for the external loads, and Deadface off - Because we assume the operator gone home for weekend,i.e, no loads are turned on
            'The default values for all load status is OFF (Switch Open, and no Dead face)******
            '**Set all V48 Switch off**
            For ii = 0 To 7
                ' ii 0 gives "/1/external/1/v48" and ii 7 gives "/1/external/8/v48".
                loadNumber = CStr(ii + 1)
                message = "/1/external/" & loadNumber & "/v48"
                ' A load whose 48 V state is -1 is sent -1 again and every other load 0, so
                ' unconnected loads stay unconnected while connected ones are switched off.
                If Loads(ii).LoadState48 = -1 Then
                    loadUpdateObject.state = -1
                Else
                    loadUpdateObject.state = 0
                End If
                ' By the conversion in SetLoadState, 1000 is what a limit of 1 A is sent as.
                loadUpdateObject.current_limit = 1000
                ' ratemp is declared inside each loop body; each For body is its own block, so the
                ' two declarations do not clash, and the reply in it is never checked.
                Dim ratemp As String
                ratemp = loadService.setLoad(message, loadUpdateObject)
            Next
            'Turn off 400 volts
            For ii = 0 To 7
                ' Here the Integer ii + 1 is joined with & directly, giving the same text as CStr,
                ' for example "/1/external/3/v400".
                message = "/1/external/" & (ii + 1) & "/v400"
                ' LoadState400 is used the same way: -1 stays -1, any other state becomes 0.
                If Loads(ii).LoadState400 = -1 Then
                    loadUpdateObject.state = -1
                Else
                    loadUpdateObject.state = 0
                End If
                loadUpdateObject.current_limit = 1000
                Dim ratemp As String
                ratemp = loadService.setLoad(message, loadUpdateObject)
            Next
            'End 400v settings

            'End PMACSextload Settings
        ElseIf Y = 2 Then
            Dim internalNumber As String
            Dim message2 As String
            '********* Internal Loads **********
            For ii = 0 To 1
                ' Internal loads 1 and 2 are set to 0.
                internalNumber = CStr(ii + 1)
                message2 = "/1/internal/" & internalNumber
                loadUpdateObject2.state = 0
                Dim internaltmp2 As String
                internaltmp2 = loadService.setLoad(message2, loadUpdateObject2)
            Next
            For ii = 0 To 6
                ' The offset 3 makes this loop cover internal loads 3 to 9.
                internalNumber = CStr(ii + 3)
                message2 = "/1/internal/" & internalNumber
                loadUpdateObject2.state = 0
                Dim internaltmp2 As String
                internaltmp2 = loadService.setLoad(message2, loadUpdateObject2)
            Next

            'All Switch open
            For ii = 0 To 6
                ' The offset 10 covers loads 10 to 16; ii 5 and 6, loads 15 and 16, are sent 1 and
                ' the rest 0.
                internalNumber = CStr(ii + 10)
                message2 = "/1/internal/" & internalNumber
                If ii = 5 Or ii = 6 Then
                    loadUpdateObject2.state = 1
                Else
                    loadUpdateObject2.state = 0
                End If


                Dim internaltmp2 As String
                internaltmp2 = loadService.setLoad(message2, loadUpdateObject2)
            Next

        ElseIf Y = 3 Then
            Dim internalNumber As String
            Dim message3 As String
            '********* Internal Loads **********
            For ii = 0 To 1
                internalNumber = CStr(ii + 1)
                ' Y = 3 repeats only the first internal group, loads 1 and 2.
                message3 = "/1/internal/" & internalNumber
                loadUpdateObject2.state = 0
                Dim internaltmp3 As String
                internaltmp3 = loadService.setLoad(message3, loadUpdateObject2)
            Next

        ElseIf Y = 4 Then
            Dim internalNumber As String
            Dim message4 As String
            For ii = 0 To 6
                ' Y = 4 sends 0 to loads 3 to 9 and then to load 12 as well.
                internalNumber = CStr(ii + 3)
                message4 = "/1/internal/" & internalNumber
                loadUpdateObject2.state = 0
                Dim internaltmp4 As String
                internaltmp4 = loadService.setLoad(message4, loadUpdateObject2)
            Next
            ' Load 12 lies in the 10 to 16 range that Y = 5 handles, but Y = 5 skips it, so this
            ' branch is the one that sets it.
            internalNumber = CStr(12)
            message4 = "/1/internal/" & internalNumber
            loadUpdateObject2.state = 0
            Dim internaltmp16 As String
            internaltmp16 = loadService.setLoad(message4, loadUpdateObject2)

        ElseIf Y = 5 Then
            Dim internalNumber As String
            Dim message5 As String
            For ii = 0 To 6
                ' Y = 5 is the third loop of Y = 2 without load 12: loads 15 and 16 get 1, while
                ' 10, 11, 13 and 14 get 0.
                internalNumber = CStr(ii + 10)
                message5 = "/1/internal/" & internalNumber
                If ii = 5 Or ii = 6 Then
                    loadUpdateObject2.state = 1
                Else
                    loadUpdateObject2.state = 0
                End If
                ' ii 2 is load 12, the one left to Y = 4.
                If ii <> 2 Then
                    Dim internaltmp5 As String
                    internaltmp5 = loadService.setLoad(message5, loadUpdateObject2)
                End If
            Next

            '"A value of -1 for both 400 v and 48 v on lvbustie13 indicates that the load isn't currently connected.  A value of 0 means that it's connected but currently switched "Off"."
        End If
    End Function
    '*****************************************************************************************
    ''' <summary>
    ''' Sends one load's update by setLoad: State is -1 not connected (deadface open), 0 switched
    ''' off, 1 on. Name and CurrentLimit (in A, sent in mA) go along when the screen's box gives
    ''' them. Returns the server's reply.
    ''' </summary>
    Function SetLoadState(ByVal LoadID As String, ByVal State As Integer, Optional ByVal Name As String = Nothing, Optional ByVal CurrentLimit As Double = 0) As String
        ' A new proxy and update object are made per call, so no field carries over from an
        ' earlier request, unlike in DefaultData.
        Dim loadService As New edu.bellanex.calveto.aloha.load_service
        Dim loadUpdateObject As New edu.bellanex.calveto.aloha.loadUpdateType
        loadUpdateObject.state = State
        loadUpdateObject.name = Name
        ' The limit is multiplied by 1000 and rounded by CInt, so 1.25 sends 1250 and the default
        ' 0 sends 0; name is Nothing when not given.
        loadUpdateObject.current_limit = CInt(CurrentLimit * 1000)
        Return loadService.setLoad(LoadID, loadUpdateObject)
    End Function

    ''' <summary>
    ''' A switch or deadface tile asks Yes/No, as FLRun_Click does, and only then sends NewState.
    ''' </summary>
    Sub ConfirmAndSetLoadState(ByVal LoadID As String, ByVal NewState As Integer)
        Dim Reply As MsgBoxResult
        ' Choose is 1-based, so NewState + 2 maps -1 to "deadface open", 0 to "switch open" and 1
        ' to "switch closed"; for any other value Choose returns Nothing and the question shows an
        ' empty state.
        Reply = MsgBox("Set " & LoadID & " to " & Choose(NewState + 2, "deadface open", "switch open", "switch closed") & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Confirm Operation")
        ' Only Yes sends the change, and the server's reply returned by SetLoadState is discarded.
        If Reply = MsgBoxResult.Yes Then SetLoadState(LoadID, NewState)
    End Sub
End Module
