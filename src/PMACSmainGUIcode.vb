Option Strict Off
Option Explicit On
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports AxASControls
Imports ASControls
Imports stdole
Partial Friend Class PMACSmain
	Inherits System.Windows.Forms.Form
	
	
	Private Sub CopyNewSoapValuesAndUpdateGUIdisplay()
		'
		' 01/02/07 Add The 1st Level Of Error Code
		'
		' 01/13/07 Big Revision / Addition
		' This Subroutine Locks Out All Other Threads From Reading / Writing / Copying
		' Data While It Grabs The Global Soap Data And Hands The Flags Back To The Child Threads.
		'
		' The Child Thread Flags Are Read Inside The Critical Section Below, Before They Get Reset.
		'
		Dim varHasGottenNewScienceValues As Boolean
		Dim varHasGottenNewShoreValues As Boolean
		Dim varGotExtLoadData As Boolean
		Dim varGotIntLoadData As Boolean
		Dim varGotBusData As Boolean
		Dim varGotSensorData As Boolean
		Dim varGotMVData As Boolean
		Dim TotalLoad5Current As Double
		Dim TotalLoad12Current As Double
		Dim TotalLoad48Current As Double
		Dim index As Long
		Dim varObj As Object
		Dim startTime As Double = Microsoft.VisualBasic.Timer
		' Spins until no other critical section holds the count. Timer is seconds since midnight,
		' so the 30 second limit is measured on that clock.
		Do While Interlocked.CompareExchange(lockCriticalCodeCount, 1, 0) <> 0
			If (Microsoft.VisualBasic.Timer - startTime + 86400) Mod 86400 > 30 Then 'The Big Problem Delay Is To Many Critical Code Sections That Haven't Exited
				Dim msg As String
				msg = "Error in Sub TimerLoadData_Tick(." & vbCrLf & vbCrLf
				msg = msg & "Should never occur." & vbCrLf
				msg = msg & "Critical thread safe code has been locked for more than 30 seconds." & vbCrLf
				Dim rsp As Integer = MsgBox(msg, MsgBoxStyle.OKOnly, _
					"Error Just BEFORE Critical Code Section For Thread Synchronization")
				' Leaving here skips the copy and the flag reset below, so the child thread flags
				' stay as they were and no new SOAP request is flagged on this pass.
				globalLastReqestSoapCount = 9999
				Exit Sub
			End If
		Loop
		' Exclusive Access To Critical Code Is Held From Here (The Loop Above Set The Count To 1).
		varHasGottenNewScienceValues = ChildThreadHasGotNewScienceValues
		varHasGottenNewShoreValues = ChildThreadHasGotNewShoreValues
		varGotExtLoadData = GotExtLoadData
		varGotIntLoadData = GotIntLoadData
		varGotBusData = GotBusData
		varGotSensorData = GotSensorData
		varGotMVData = GotMVData
		
		'
		' This Is The Main Thread
		' Its The Only Writer To The Control GUI Display & File Logs
		' This Is The Code To Copy From globalXXX Variables (Each XXX Variable Is "Owned" By A Child Thread)
		' To The "Main Thread Private" Variables
		' The Reason For This Is Critical Sections Of Code.  They're Very Important To Keep Small.
		' We Grab Values Inside The Critical Section, Use Those Values Later After The Critical Section
		'
		
		Dim tempextload As edu.bellanex.calveto.aloha.loadListType = globalExtLoadListType 'Create a soap temp var for global soap array var containing data.
		Dim tempintload As edu.bellanex.calveto.aloha.loadListType = globalIntLoadListType 'Create a soap temp var for global soap array var containing data.
		Dim tempbus As edu.bellanex.calveto.aloha.busListType = globalBusListType 'Create a soap temp var for global soap array var containing data.
		Dim tempsensor As edu.bellanex.calveto.aloha.sensorListType = globalSensorListType 'Create a soap temp var for global soap array var containing data.
		Dim tempmv As edu.bellanex.calveto.aloha.mvType = globalMVType 'Create a soap temp var for global soap array var containing data.
		Dim tempsps As edu.bellanex.calveto.aloha.spsType = globalSpsType 'Create a soap temp var for global soap array var containing data.
		
		' This counter cycles 1 to 6. For example, 6 becomes 7 and wraps to 1.
		globalRequestSoapRotateCount = globalRequestSoapRotateCount + 1 'This variable counts upwards from +1 thru +6
		If globalRequestSoapRotateCount > 6 Then globalRequestSoapRotateCount = 1
		' The hand-back must stay inside the locked section and after the locals above are taken.
		' Otherwise a child thread could start writing new globals before this pass has picked up
		' its set.
		ChildThreadHasGotNewValues = False 'we give the writing code lock back to the Child Thread which does the Soap LoadData method
		ChildThreadHasGotNewScienceValues = False
		ChildThreadHasGotNewShoreValues = False
		wantToInvokeSoapLoadDataMethod = True ' We must again set the flag to start up a the soap invoke
		Interlocked.Decrement(lockCriticalCodeCount) 'Release exclusive access to critical code
		
		'
		' NPC Status & State Change Detection
		'
		If globalNPCStatus = globalNPCOldStatus And NPCState = NPCOldState Then
			NPCChange = False
		ElseIf globalNPCStatus <> globalNPCOldStatus Then
			NPCChange = True
			NPCChangeType = 1
		ElseIf NPCState <> NPCOldState Then
			NPCChange = True
			NPCChangeType = 2
		End If
		' The last argument selects the alarm kind. Loads use 1 to 5, converters 7, NPC 8 and PSC
		' 9.
		If NPCChange Then AddAlarmLineToDataGrid(SystemUTCTime, 0, 0, 0, 8)
		NPCChange = False
		globalNPCOldStatus = globalNPCStatus
		NPCOldState = NPCState
		'
		' PSC Status & State Change Detection
		'
		If globalPSCStatus = globalPSCOldStatus And PSCState = PSCOldState Then
			PSCChange = False
		ElseIf globalPSCStatus <> globalPSCOldStatus Then
			PSCChange = True
			PSCChangeType = 1
		ElseIf PSCState <> PSCOldState Then
			PSCChange = True
			PSCChangeType = 2
		End If
		If PSCChange Then AddAlarmLineToDataGrid(SystemUTCTime, 0, 0, 0, 9)
		PSCChange = False
		globalPSCOldStatus = globalPSCStatus
		PSCOldState = PSCState
		
		' Loads, buses, sensors and converters are only processed when new science values were
		' captured. The shore block below depends only on its own flag.
		If varHasGottenNewScienceValues Then '''' We Only Update Anything If We Have New Science Values
			If varGotExtLoadData = True Then
				'
				' GotExtload Is true Most Of The Time.  
				' If May Be False At The Beginning Of At The Starup After Reset When We Know We Don't Have Good Load 48
				' Or 400 State Information.
				'
				'EXTERNAL LOADS SOAP DATA
				'
				Exttsecs = tempextload.tsecs 'copy tsec to internal Exttsecs variable
				Exttusecs = tempextload.tusecs 'copy usec to internal Exttusecs variable
				ExtUTCTime = initialization.ConvertTime(Exttsecs, Exttusecs)
				' data() holds the 48 V loads at 0-7 and the matching 400 V loads at 8-15, so it
				' needs at least 16 entries. Current values are divided by 1000. For example, 1500
				' becomes 1.5.
				For index = 0 To 7 Step 1 'Writes Data To Loads() Structures
					With Loads(index)
						.Loadindex = index + 1
						.LoadPrior = 1
						.Load48Name = tempextload.data(index).name
						.Load48Error = tempextload.data(index).error
						.Load48Current = tempextload.data(index).current / 1000
						.Load48CurrentLimit = tempextload.data(index).current_limit / 1000
						.Load48DInt = tempextload.data(index).deadface
						.Load48SInt = tempextload.data(index).switch
						.Load48BInt = tempextload.data(index).breaker
						.Load400Name = tempextload.data(index + 8).name
						.Load400Error = tempextload.data(index + 8).error
						.Load400Current = tempextload.data(index + 8).current / 1000
						.Load400CurrentLimit = tempextload.data(index + 8).current_limit / 1000
						.Load400DInt = tempextload.data(index + 8).deadface
						.Load400SInt = tempextload.data(index + 8).switch
						.Load400BInt = tempextload.data(index + 8).breaker
						.Change400 = False
						.Change48 = False
						' Only 0 and 1 are mapped. Any other integer leaves the boolean as it was
						' on the previous pass.
						If Loads(index).Load400SInt = 1 Then
							.Load400S = True
						ElseIf Loads(index).Load400SInt = 0 Then
							.Load400S = False
						End If
						If Loads(index).Load400DInt = 1 Then
							.Load400D = True
						ElseIf Loads(index).Load400DInt = 0 Then
							.Load400D = False
						End If
						If Loads(index).Load400BInt = 1 Then
							.Load400B = True
						ElseIf Loads(index).Load400BInt = 0 Then
							.Load400B = False
						End If
						If Loads(index).Load48SInt = 1 Then
							.Load48S = True
						ElseIf Loads(index).Load48SInt = 0 Then
							.Load48S = False
						End If
						If Loads(index).Load48DInt = 1 Then
							.Load48D = True
						ElseIf Loads(index).Load48DInt = 0 Then
							.Load48D = False
						End If
						If Loads(index).Load48BInt = 1 Then
							.Load48B = True
						ElseIf Loads(index).Load48BInt = 0 Then
							.Load48B = False
						End If
						' LoadState is -1 when deadface is false, whatever the switch says.
						' Otherwise it is 1 for switch on and 0 for switch off.
						If Loads(index).Load400D = True Then
							If Loads(index).Load400S = True Then
								.LoadState400 = 1
							Else
								.LoadState400 = 0
							End If
						Else
							.LoadState400 = -1
						End If
						If Loads(index).Load48D = True Then
							If Loads(index).Load48S = True Then
								.LoadState48 = 1
							Else
								.LoadState48 = 0
							End If
						Else
							.LoadState48 = -1
						End If
						'
						' The Next Task Code Block Looks At WhetHer We Have Changes In The Status Of Loads
						' If The Change Type is 0, The Load Is Always Reported
						' If The Change Type is Greater Than 0 Then Compare The Loads() Values To The Saved Old Values
						'
						If .ChangeType400 = 0 Then 'New Code Change from .Change400 = True In All CaseSimplifies Flow
							.Change400 = True
						ElseIf .LoadState400 = .Load400OldState Then
							If .Load400CurrentLimit = .Load400OldCurrentLimit Then
								.Change400 = False
							Else
								.Change400 = True
								.ChangeType400 = 1
							End If
							' The breaker test runs after the state and current-limit tests, so a
							' breaker change overrides type 1 or 2 with type 3.
							If .Load400B <> .Load400OldBreaker Then
								.Change400 = True
								.ChangeType400 = 3
							End If
						Else
							.Change400 = True
							.ChangeType400 = 2
							If .Load400B <> .Load400OldBreaker Then
								.Change400 = True
								.ChangeType400 = 3
							End If
						End If
						If .ChangeType48 = 0 Then 'New Code Change from .Change48 = True In All CaseSimplifies Flow
							.Change48 = True
						ElseIf .LoadState48 = .Load48OldState Then
							If .Load48CurrentLimit = .Load48OldCurrentLimit Then
								.Change48 = False
							Else
								.Change48 = True
								.ChangeType48 = 1
							End If
							If .Load48B <> .Load48OldBreaker Then
								.Change48 = True
								.ChangeType48 = 3
							End If
						Else
							.Change48 = True
							.ChangeType48 = 2
							If .Load48B <> .Load48OldBreaker Then
								.Change48 = True
								.ChangeType48 = 3
							End If
						End If
						If .Change400 = True Then
							AddAlarmLineToDataGrid(ExtUTCTime, Exttsecs, Exttusecs, Loads(index), 1)
							.Change400 = False
						End If
						If .Change48 = True Then
							AddAlarmLineToDataGrid(ExtUTCTime, Exttsecs, Exttusecs, Loads(index), 2)
							.Change48 = False
						End If
						'
						' After Code Has Been Run To Detect Changes, We Reset ChangeType & Save The Old Values
						'
						.ChangeType400 = 1 'New Code Change Back to 1 For Next Detection Cycle
						.ChangeType48 = 1 'New Code Change Back to 1 For Next Detection Cycle
						.Load48OldBreaker = .Load48B
						.Load400OldBreaker = .Load400B
						.Load48OldState = .LoadState48
						.Load400OldState = .LoadState400
						.Load48OldCurrentLimit = .Load48CurrentLimit
						.Load400OldCurrentLimit = .Load400CurrentLimit
					End With
					'
					' New Code Moves Each Individal Load Object Into Initialize Routine When
					' Initialize Code Begins Executing.  
					'	
					If activeflag = False Then
						varObj = LoadInitialize(Loads(index)) 'Writes out current load status to the GUI display
					End If
				Next index
				WriteDataExtload(tempextload)
			Else
			End If
			If varGotIntLoadData = True Then
				'
				' GotIntLoad Will Always Be True Because We Need Otherwise To Be Conservative, Because We 
				' Know We Will Always Have Good 12 & 5 Volt Load Data.
				'
				'INTERNAL LOADS SOAP DATA
				'
				Inttsecs = tempintload.tsecs:Inttusecs = tempintload.tusecs
				IntUTCTime = initialization.ConvertTime(Inttsecs, Inttusecs)
				TotalLoad5Current = 0.0
				' Internal data() layout is 5 V at 0-1, 12 V at 2-8 and 48 V at 9-15, which gives
				' Loadindex values 1-2, 3-9 and 10-16.
				For index = 0 To 1 Step 1
					With IntLoads5(index)
						.Loadindex = index + 1
						.LoadVoltage = 5.0
						.LoadCurrentLimit = tempintload.data(index).current_limit / 1000
						.LoadCurrent = tempintload.data(index).current / 1000
						.LoadError = tempintload.data(index).error
						.LoadName = tempintload.data(index).name
						.LoadPort = tempintload.data(index).port
						.Load5SInt = tempintload.data(index).switch
						' A negative current gives zero power. Only positive currents of
						' switched-on loads go into the bus totals.
						If .LoadCurrent >= 0 Then
							.LoadPower = .LoadCurrent * .LoadVoltage
						Else : .LoadPower = 0.0
						End If
						If .Load5SInt = 0 Then
							.Load5S = False
							.LoadState = 0
						ElseIf .Load5SInt = 1 Then
							.Load5S = True
							.LoadState = 1
							If .LoadCurrent > 0 Then 'Prevents Annoying Abnormal Negative Voltage & Current Readings To Screw Up The Science Power Calculation
								TotalLoad5Current = TotalLoad5Current + .LoadCurrent
							End If
						End If
						If .ChangeType = 0 Then 'New Code Change from .Change5 = True In All CaseSimplifies Flow
							.Change = True
						ElseIf .LoadState = .LoadOldState Then
							If .LoadCurrentLimit = .LoadOldCurrentLimit Then
								.Change = False
							Else
								.Change = True
								.ChangeType = 1
							End If
						Else
							.Change = True
							.ChangeType = 2
						End If
						If .Change = True Then
							AddAlarmLineToDataGrid(IntUTCTime, Inttsecs, Inttusecs, IntLoads5(index), 5)
							.Change = False
						End If
						.ChangeType = 1
						.LoadOldState = .LoadState
						.LoadOldCurrentLimit = .LoadCurrentLimit
					End With
					'
					' New Code Moves Each Individal Load Object Into Initialize Routine When
					' Initialize Code Begins Executing.  
					'
					If activeflag = False Then
						varObj = IntLoad5Initialize(IntLoads5(index))
					End If
				Next index
				TotalLoad12Current = 0.0
				For index = 0 To 6 Step 1
					With IntLoads12(index)
						.Loadindex = index + 3
						.LoadVoltage = 12.0
						.LoadCurrentLimit = tempintload.data(index + 2).current_limit / 1000
						.LoadCurrent = tempintload.data(index + 2).current / 1000
						.LoadError = tempintload.data(index + 2).error
						.LoadName = tempintload.data(index + 2).name
						.LoadPort = tempintload.data(index + 2).port
						.Load12SInt = tempintload.data(index + 2).switch
						If .LoadCurrent >= 0 Then
							.LoadPower = .LoadCurrent * .LoadVoltage
						Else : .LoadPower = 0.0
						End If
						If .Load12SInt = 0 Then
							.Load12S = False
							.LoadState = 0
						ElseIf .Load12SInt = 1 Then
							.Load12S = True
							.LoadState = 1
							If .LoadCurrent > 0 Then 'Prevents Annoying Abnormal Negative Voltage & Current Readings To Screw Up The Science Power Calculation
								TotalLoad12Current = TotalLoad12Current + .LoadCurrent
							End If
						End If
						If .ChangeType = 0 Then 'New Code Change from .Change12 = True In All CaseSimplifies Flow
							.Change = True
						ElseIf .LoadState = .LoadOldState Then
							If .LoadCurrentLimit = .LoadOldCurrentLimit Then
								.Change = False
							Else
								.Change = True
								.ChangeType = 1
							End If
						Else
							.Change = True
							.ChangeType = 2
						End If
						If .Change = True Then
							AddAlarmLineToDataGrid(IntUTCTime, Inttsecs, Inttusecs, IntLoads12(index), 4)
							.Change = False
						End If
						.ChangeType = 1
						.LoadOldState = .LoadState
						.LoadOldCurrentLimit = .LoadCurrentLimit
					End With
					'
					' New Code Moves Each Individal Load Object Into Initialize Routine When
					' Initialize Code Begins Executing.  
					'
					If activeflag = False Then
						varObj = IntLoad12Initialize(IntLoads12(index))
					End If
				Next index
				TotalLoad48Current = 0.0
				For index = 0 To 6 Step 1
					With IntLoads48(index)
						.Loadindex = index + 10
						.LoadVoltage = 48.0
						.LoadCurrentLimit = tempintload.data(index + 9).current_limit / 1000
						.LoadCurrent = tempintload.data(index + 9).current / 1000
						.LoadError = tempintload.data(index + 9).error
						.LoadName = tempintload.data(index + 9).name
						.LoadPort = tempintload.data(index + 9).port
						.Load48SInt = tempintload.data(index + 9).switch
						If .LoadCurrent >= 0 Then
							.LoadPower = .LoadCurrent * .LoadVoltage
						Else : .LoadPower = 0.0
						End If
						If .Load48SInt = 0 Then
							.Load48S = False
							.LoadState = 0
						ElseIf .Load48SInt = 1 Then
							.Load48S = True
							.LoadState = 1
							If .LoadCurrent > 0 Then 'Prevents Annoying Abnormal Negative Voltage & Current Readings To Screw Up The Science Power Calculation
								TotalLoad48Current = TotalLoad48Current + .LoadCurrent
							End If
						End If
						If .ChangeType = 0 Then 'New Code Change from .Change48 = True In All CaseSimplifies Flow
							.Change = True
						ElseIf .LoadState = .LoadOldState Then
							If .LoadCurrentLimit = .LoadOldCurrentLimit Then
								.Change = False
							Else
								.Change = True
								.ChangeType = 1
							End If
						Else
							.Change = True
							.ChangeType = 2
						End If
						If .Change = True Then
							AddAlarmLineToDataGrid(IntUTCTime, Inttsecs, Inttusecs, IntLoads48(index), 3)
							.Change = False
						End If
						.ChangeType = 1
						.LoadOldState = .LoadState
						.LoadOldCurrentLimit = .LoadCurrentLimit
					End With
					'
					' New Code Moves Each Individal Load Object Into Initialize Routine When
					' Initialize Code Begins Executing.  
					'
					If activeflag = False Then
						varObj = IntLoad48Initialize(IntLoads48(index))
					End If
				Next index
				' PowerWet is IntLoads5(1) plus IntLoads12(0-1), counting only loads that are on.
				' PowerDry is IntLoads12(2-6) plus IntLoads48(0-6). IntLoads5(0) is in neither
				' sum.
				Dim PowerWetTotal As Double = 0.0
				' This is an assignment rather than an addition, which is correct here because the
				' total starts at zero.
				If IntLoads5(1).LoadState = 1 Then PowerWetTotal = IntLoads5(1).LoadPower
				For index = 0 To 1 Step 1
					If IntLoads12(index).LoadState = 1 Then PowerWetTotal = PowerWetTotal + IntLoads12(index).LoadPower
				Next index
				PowerWet = PowerWetTotal
				PowerWetTotal = 0.0
				For index = 0 To 4 Step 1
					If IntLoads12(index + 2).LoadState = 1 Then PowerWetTotal = PowerWetTotal + IntLoads12(index + 2).LoadPower
				Next index
				For index = 0 To 6 Step 1
					If IntLoads48(index).LoadState = 1 Then PowerWetTotal = PowerWetTotal + IntLoads48(index).LoadPower
				Next index
				PowerDry = PowerWetTotal
				'
				IntLoadPowerInitialize()
				'
				WriteDataIntload(tempintload)
			Else
			End If
			If varGotBusData = True Then
				'BusSOAP DATA
				Bustsecs = tempbus.tsecs:Bustusecs = tempbus.tusecs
				BusUTCTime = initialization.ConvertTime(Bustsecs, Bustusecs)
				Dim sciencePower As Double = 0.0 ' Internal Calculation & Summation
				Dim v400BP As Double ' variable to hold calculation
				Dim v48BP As Double ' variable to hold calculation
				Dim IntV48BP As Double ' variable to hold calculation
				Dim IntV12BP As Double ' variable to hold calculation
				Dim v5BP As Double ' variable to hold calculation
				' The internal/v48, v12 and v5 bus currents are replaced by the switched-on load
				' totals from the internal load block. If internal load data did not arrive this
				' pass, those totals are still 0, so these buses show zero current and power.
				For index = 0 To 5 Step 1 'Writes Data Into Bus() Array Of Structures
					With LowVoltageBus(index)
						.BusName = tempbus.data(index).name
						.BusVoltage = tempbus.data(index).voltage / 1000
						If tempbus.data(index).current > 0 Then
							.BusCurrent = tempbus.data(index).current / 1000
						Else : .BusCurrent = 0
						End If
						Select Case (.BusName)
							Case "internal/v48"
								.BusCurrent = TotalLoad48Current
							Case "internal/v12"
								.BusCurrent = TotalLoad12Current
							Case "internal/v5"
								.BusCurrent = TotalLoad5Current
						End Select
						' Bus values arrive in milli-units. For example, 48000 mV and a current of
						' 2500 gives 48 V * 2.5 A = 120 W.
						.BusPower = .BusVoltage * .BusCurrent
						Select Case (.BusName)
							Case "external/v5"
								v5BP = .BusPower
							Case "external/v400"
								v400BP = .BusPower
							Case "external/v48"
								v48BP = .BusPower
							Case "internal/v48"
								IntV48BP = .BusPower
							Case "internal/v12"
								IntV12BP = .BusPower
						End Select
						' sciencePower sums all six buses, including any whose name matches no
						' case above.
						sciencePower = sciencePower + LowVoltageBus(index).BusPower
					End With
				Next index
				For index = 0 To 5 Step 1 'For Science State and Control Panels functions
					If activeflag = False Then
						varObj = BusInitialize(LowVoltageBus(index))
					End If
				Next index
				Science.SciPower = sciencePower 'Tells Science State What Their Power Consumption Is
				WriteDataBus(tempbus)
			Else
			End If
			If varGotSensorData = True Then
				
				
				'SensorSOAP DATA
				Sensortsecs = tempsensor.tsecs:Sensortusecs = tempsensor.tusecs
				SensorUTCTime = initialization.ConvertTime(Sensortsecs, Sensortusecs)
				' Sensors is a ring of SensorFilterLength slots per sensor. On the last sensor of
				' the last slot the counter is set to -1, and the increment after SensorFiltering
				' brings it back to 0. For example, with length 4 the counter runs 0, 1, 2, 3, 0.
				' The increment must stay after the filtering call.
				For index = 0 To sensornum - 1 Step 1 'copy to soap structure to Sensor structure
					With Sensors(index, SensorFilterCounter)
						.SensorName = tempsensor.data(index).name
						.SensorValue = tempsensor.data(index).value
						.SensorUnit = tempsensor.data(index).units
						If (index = sensornum - 1) And (SensorFilterCounter = SensorFilterLength - 1) Then
							SensorFilterCounter = -1
						End If
					End With
				Next index
				
				Call SensorFiltering()
				
				For index = 0 To sensornum - 1 Step 1
					If activeflag = False Then
						varObj = SensorInitialize(FilteredSensors(index))
					End If
				Next index
				SensorFilterCounter = SensorFilterCounter + 1
				WriteDataSensor(tempsensor)
			Else
			End If
			If varGotMVData = True Then
				'MVCONVERTER DATA
				MVConvertertsecs = tempmv.tsecs:MVConvertertusecs = tempmv.tusecs
				MVConverterUTCTime = initialization.ConvertTime(MVConvertertsecs, MVConvertertusecs)
				' Both converters get the same input current, input voltage, current_diff and
				' s2open. Only the output values, stages, working and ok fields differ between A
				' and B.
				MVConverters(0).ConverterName = "A"
				MVConverters(0).ConverterCurrent = tempmv.current / 1000
				MVConverters(0).ConverterVoltage = tempmv.voltage / 1000
				MVConverters(0).ConverterOutputVoltage = tempmv.v400a / 1000
				MVConverters(0).ConverterOutputCurrent = tempmv.i400a / 1000
				MVConverters(0).ConverterCurrent_diff = tempmv.current_diff / 1000
				MVConverters(0).ConverterStages = tempmv.astages
				MVConverters(0).ConverterStatus = tempmv.aworking
				MVConverters(0).ConverterOK = tempmv.aok
				MVConverters(0).ConverterS2Open = tempmv.s2open
				MVConverters(1).ConverterName = "B"
				MVConverters(1).ConverterCurrent = tempmv.current / 1000
				MVConverters(1).ConverterVoltage = tempmv.voltage / 1000
				MVConverters(1).ConverterOutputVoltage = tempmv.v400b / 1000
				MVConverters(1).ConverterOutputCurrent = tempmv.i400b / 1000
				MVConverters(1).ConverterCurrent_diff = tempmv.current_diff / 1000
				MVConverters(1).ConverterStages = tempmv.bstages
				MVConverters(1).ConverterStatus = tempmv.bworking
				MVConverters(1).ConverterOK = tempmv.bok
				MVConverters(1).ConverterS2Open = tempmv.s2open
				Science.SciVoltage = tempmv.voltage / 1000
				Science.SciCurrent = tempmv.current / 1000
				'
				' New Code
				'
				If MVConverters(0).ConverterChangeType = 0 Then 'This Happens When The NPC Is Powering Up.  We Don't Want To Change Detect 
					MVConverters(0).ConverterChange = True
					AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(0), 7)
				Else
					If MVConverters(0).ConverterStatus <> MVConverters(0).ConverterOldStatus Then
						MVConverters(0).ConverterChange = True
						MVConverters(0).ConverterChangeType = 1
						AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(0), 7)
					Else
						MVConverters(0).ConverterChange = False
					End If
					If MVConverters(0).ConverterS2Open <> MVConverters(0).ConverterOldS2 Then
						MVConverters(0).ConverterChange = True
						MVConverters(0).ConverterChangeType = 2
						AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(0), 7)
					Else
						MVConverters(0).ConverterChange = False
					End If
					If MVConverters(0).ConverterOK <> MVConverters(0).ConverterOldOK Then
						MVConverters(0).ConverterChange = True
						MVConverters(0).ConverterChangeType = 3
						AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(0), 7)
					Else
						MVConverters(0).ConverterChange = False
					End If
				End If
				' The old values are saved after all comparisons, and ChangeType is set to 1 so
				' that later passes compare against them.
				MVConverters(0).ConverterChangeType = 1
				MVConverters(0).ConverterOldOK = MVConverters(0).ConverterOK
				MVConverters(0).ConverterOldS2 = MVConverters(0).ConverterS2Open
				MVConverters(0).ConverterOldStatus = MVConverters(0).ConverterStatus
				MVConverters(0).ConverterChange = False
				
				If MVConverters(1).ConverterChangeType = 0 Then 'This Happens When The NPC Is Powering Up.  We Don't Want To Change Detect 
					MVConverters(1).ConverterChange = True
					AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(1), 7)
				Else
					If MVConverters(1).ConverterStatus <> MVConverters(1).ConverterOldStatus Then
						MVConverters(1).ConverterChange = True
						MVConverters(1).ConverterChangeType = 1
						AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(1), 7)
					Else
						MVConverters(1).ConverterChange = False
					End If
					If MVConverters(1).ConverterOK <> MVConverters(1).ConverterOldOK Then
						MVConverters(1).ConverterChange = True
						MVConverters(1).ConverterChangeType = 3
						AddAlarmLineToDataGrid(MVConverterUTCTime, MVConvertertsecs, MVConvertertusecs, MVConverters(1), 7)
						MVConverters(1).ConverterChange = False
					Else
						MVConverters(1).ConverterChange = False
					End If
				End If
				MVConverters(1).ConverterChangeType = 1
				MVConverters(1).ConverterOldOK = MVConverters(1).ConverterOK
				MVConverters(1).ConverterOldS2 = MVConverters(1).ConverterS2Open
				MVConverters(1).ConverterOldStatus = MVConverters(1).ConverterStatus
				MVConverters(1).ConverterChange = False
				If activeflag = False Then 'For Science State and Control Panels functions
					varObj = MVConverterInitialize(MVConverters)
				End If
				' SciPower is only set in the bus block, so the science panel is updated only when
				' bus data also came in on this pass.
				If (activeflag = False) And (varGotBusData = True) Then
					'Only run when we have already gotten new bus data, which is needed for the bus power values
					ScienceInitialize(Science) 'Calls Subroutine That Tells Science State What Their Power Consumption Is
				End If
				WriteDataMVConverter(tempmv)
			Else
			End If
			
			'Call Startup Function
			If activeflag = False Then
				Call GFInitialize(Science)
			End If
		End If
		'
		' Build The Date & Time String For The Shore Power Supply Log
		'
		Dim tempTime As String = Now
		Dim tmpday As String = DateValue(tempTime)
		Dim dt As Date = CDate(tmpday)
		Dim tmpd As String = Format(dt, "yyyy.MM.dd")
		Dim tmputc As String = TimeValue(tempTime)
		
		Dim tmps As String = CStr(Second(CDate(tmputc)))
		' The "0#" format pads seconds to two digits, so 5 becomes "05". The result is
		' "yyyy.MM.dd", three spaces, the short time, then ":ss".
		Dim tempsec As String = Format(CDbl(tmps), "0#")
		Dim tmpt As String = FormatDateTime(CDate(tmputc), DateFormat.ShortTime)
		Dim UTCstring As String = tmpd & "   " & tmpt & ":" & tempsec
		If varHasGottenNewShoreValues Then
			Shore.ShoreCurrent = tempsps.current / 1000
			' Current is divided by 1000 but voltage is used as delivered. For example, 2500 and
			' 400 give 2.5 * 400 = 1000 W. Abs keeps the power positive when current is negative.
			Shore.ShoreVoltage = tempsps.voltage
			Shore.ShoreState = tempsps.state
			Shore.ShoreTc = tempsps.tc
			Shore.ShorePower = Math.Abs(Shore.ShoreCurrent * Shore.ShoreVoltage)
			If activeflag = False Then
				varObj = ShoreInitialize(Shore)
			End If
			WriteDataShorePowerSupply(tempsps, UTCstring)
		End If
		
	End Sub
End Class
