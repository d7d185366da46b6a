' Seeds the shared Variables module with defaults when this form loads, stamps one start time on
' every other screen, and moves the working directory into a per-day folder. It then asks the load
' service for the node and power-supply controller states, the sensor list and the internal load
' list, and finally shows PMACSmain. Other forms are reached through their DefInstance properties,
' so touching their controls here also constructs them. The LoginType value picks between console
' and remote-client behaviour, and remote clients get the switching, ground-fault and shore
' controls disabled. Each service failure beeps, sets globalLastReqestSoapCount to 9999 and lets
' startup go on, so a controller that does not answer leaves the later branches skipped. The menu
' items reopen the main screens, and closing this form ends the process.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class PMACSstartup
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' The first instance built becomes the default instance, so a form created directly with New
	''' is also what DefInstance returns afterwards.
	''' </summary>
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			m_vb6FormDefInstance = Me
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PMACSstartup
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Returns the shared form and builds a new one when none exists or the previous one was
	''' disposed, for example after the user closed it. Callers therefore always get a usable form.
	''' The setter replaces the stored form, and setting Nothing makes the next read build a fresh
	''' one.
	''' </summary>
	Public Shared Property DefInstance() As PMACSstartup
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSstartup
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSstartup)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    Private Sub PMACSstartup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' RL and activeFlag are reset on every load of this form, before any service call can
        ' change them.
        Variables.RL = 60.0#
        Variables.activeFlag = False


            Dim objLoad As edu.bellanex.calveto.aloha.load_service
            Dim objSensor As edu.bellanex.calveto.aloha.sensorListType
            Dim objLoadUpdate As edu.bellanex.calveto.aloha.loadUpdateType
            Dim objLoadList As edu.bellanex.calveto.aloha.loadListType
            ' One service proxy serves every network call in this method; objLoadUpdate is a
            ' single object whose fields are overwritten by each load loop below.
            objLoad = New edu.bellanex.calveto.aloha.load_service
            objLoadUpdate = New edu.bellanex.calveto.aloha.loadUpdateType
            Dim DateString As String
            Dim DateOnlyString As String
            Dim DateValue As Date
            Dim dateYYYYMMDD As String
            Dim TimeString As String
            Dim SecondString As String
            Dim SecondOnlyString As String
            Dim TimeOnlyString As String
            Dim SystemUTCTime As String


            Dim Today As Integer
            Dim Month As String
            Dim CurDirectory As String
            Dim intSensor, N As Integer
            Dim seconds As Integer
            Dim Userevice As String
            Dim LoadID As String
            Dim FuelGaugePostion As Double
            Dim NPCState As Integer
            Dim PSCState As Integer
            Dim PathName As String
            Dim TodayDirectory As String
            Dim Directory As String
            Dim SensorName As String
            Dim DirTest As String
            Dim FolderDirectory As String
            Dim Host As String

            ' TotalAvailablePower is given its starting value here before any screen reads it.
            Variables.TotalAvailablePower = 10000

            'default UTC time
            DateString = VB.Now
            ' The clock value is turned into a string and parsed back, first for its date part and
            ' then for its time part, so these conversions depend on the current culture reading
            ' its own output.
            DateOnlyString = VB.DateAndTime.DateValue(DateString)
            DateValue = DateOnlyString
            dateYYYYMMDD = VB.Format(DateValue, "yyyy.MM.dd")
            TimeString = VB.DateAndTime.TimeValue(DateString)
            SecondString = VB.DateAndTime.Second(TimeString)
            ' The "0#" format pads seconds to two digits, so 5 becomes "05". The stamp then reads
            ' as the yyyy.MM.dd date, three spaces, the hours and minutes, a colon and the
            ' seconds.
            SecondOnlyString = VB.Format(CDbl(SecondString), "0#")
            ' ShortTime gives hours and minutes in 24-hour form, which is why seconds are appended
            ' separately.
            TimeOnlyString = VB.FormatDateTime(TimeString, DateFormat.ShortTime)
            SystemUTCTime = dateYYYYMMDD & "   " & TimeOnlyString & ":" & SecondOnlyString

            ' Reading each DefInstance builds that form if needed, so all thirteen screens below
            ' exist with the same stamp even before any of them is shown.
            With PMACSextload.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSintload.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACS48Vintload.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACS12Vintload.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACS5Vintload.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSengsensor.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSmain.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSmvconverter.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSshore.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSgroundfault.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSfaultlocation.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACStopology.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            With PMACSalarm.DefInstance
                .DateTime.Text = SystemUTCTime
            End With

            ' The stamp is kept in Variables so the alarm lines added later in this method carry
            ' the same time as the screens.
            Variables.SystemUTCTime = SystemUTCTime
            Variables.MVConverterUTCTime = Variables.SystemUTCTime

            'find my directory
            Variables.BaseDir = CurDir()
            ' N holds the year, seconds holds the month number, Userevice holds the abbreviated
            ' month name and Today holds the day. N and seconds are reused later as a loop counter
            ' and a return value, after the folder path has been built.
            N = VB.DateAndTime.Year(VB.Now)
            seconds = VB.DateAndTime.Month(VB.Now)
            Userevice = VB.DateAndTime.MonthName(seconds, True)
            Today = VB.DateAndTime.Day(VB.Now)
            Month = CurDir()
            ' For day 7 of month 3 the folder is BaseDir\<year>\<month abbreviation>7, with no
            ' zero padding of the day.
            TodayDirectory = Variables.BaseDir & "\" & N & "\" & Userevice & Today
            DirTest = Dir(TodayDirectory, FileAttribute.Directory)

            ' Dir returns an empty string when no match is found, so the folder is only created on
            ' the first start of a given day.
            If DirTest = "" Then
                MkDir(TodayDirectory)
            End If
            ' Changing into the day folder makes any later relative file path resolve inside it
            ' rather than in BaseDir.
            ChDir(TodayDirectory)

            Variables.NPCChangeType = 0
            Variables.NPCChange = False
            ' NPCState and PSCState start at 0, so if the service calls below fail they stay 0 and
            ' the sensor and load branches are skipped.
            Variables.NPCState = 0
            Variables.globalNPCStatus = False
            Variables.PSCChangeType = 0
            Variables.PSCChange = False
            Variables.PSCState = 0
            Variables.globalPSCStatus = False
            'these are flags that tell the load screens when to start updating
            'for the first time.
            Variables.GotExtLoadData = False
            Variables.GotIntLoadData = False
            Variables.GotBusData = False
            Variables.GotSensorData = False
            Variables.GotMVData = False
            Variables.GotShoreData = False
            Variables.GotGFData = True

            'initialize message counter for BEEP
            Variables.lockCriticalCodeCount = 0
            Variables.MessageCount = 0

            ' Every first-event flag is raised so each event source starts in its first-event
            ' state; what that state does is decided where the flags are read.
            Variables.FirstEventFlagNPC = True
            Variables.FirstEventFlagNPCState = True
            Variables.FirstEventFlagPSC = True
            Variables.FirstEventFlagPSCState = True
            Variables.FirstEventFlagExtLoad = True
            Variables.FirstEventFlagIntLoad = True
            Variables.FirstEventFlagBus = True
            Variables.FirstEventFlagSensor = True
            Variables.FirstEventFlagMV = True
            Variables.FirstEventFlagShore = True
            'GF module
            Variables.FirstEventFlagGF400 = True
            Variables.FirstEventFlagGF48 = True
            Variables.FirstEventFlagGF400Com = True
            Variables.FirstEventFlagGF48Com = True
            Variables.FirstEventFlagGFUnknown = True
            Variables.FirstEventFlagGF = True

            Variables.GF400VReady = False
            Variables.GF400VRReady = False
            Variables.GF48VReady = False
            Variables.GF48VRReady = False

            Variables.wantPauseLoadDataThread = False
            Variables.RunFaultLocation = False

            ' LoginType 1 lets the ground-fault check thread run. LoginType 2 pauses it and
            ' disables controls. Any other value enters neither branch and leaves
            ' wantPauseGfCheckThread as it was.
            If Variables.LoginType = 1 Then
                Variables.wantPauseGfCheckThread = False
                PMACSmain.DefInstance.Login.Text = "Logged as Console"
            ElseIf Variables.LoginType = 2 Then                     '2 for remote client
                PMACSfaultlocation.DefInstance.FaultLocationStatus.Text = "Fault Location is Disabled for Remote Clients"
                PMACSfaultlocation.DefInstance.FLRun.Enabled = False
                PMACSfaultlocation.DefInstance.FLStop.Enabled = False
                PMACSmain.DefInstance.Login.Text = "Logged as Remote Client"

                Variables.wantPauseGfCheckThread = True
                ' The loop bounds match the array sizes used throughout: 8 external loads, 7 loads
                ' each on the 12 V and 48 V internal buses, and 2 on the 5 V bus.
                For N = 0 To 7
                    PMACSextload.DefInstance.LabelLoad(N).Enabled = False
                    PMACSextload.DefInstance.Load_Renamed(N).Enabled = False
                    PMACSextload.DefInstance.Load_400Switch(N).Enabled = False
                    PMACSextload.DefInstance.Load_400Deadface(N).Enabled = False
                    PMACSextload.DefInstance.Load_48Switch(N).Enabled = False
                    PMACSextload.DefInstance.Load_48Deadface(N).Enabled = False
                Next N
                For N = 0 To 6
                    PMACSintload.DefInstance.LabelIntLoad12(N).Enabled = False
                    PMACSintload.DefInstance.IntLoad12(N).Enabled = False
                    PMACSintload.DefInstance.Switch12(N).Enabled = False

                    PMACSintload.DefInstance.LabelIntLoad48(N).Enabled = False
                    PMACSintload.DefInstance.IntLoad48(N).Enabled = False
                    PMACSintload.DefInstance.Switch48(N).Enabled = False

                    PMACS12Vintload.DefInstance.LabelIntLoad12(N).Enabled = False
                    PMACS12Vintload.DefInstance.IntLoad12(N).Enabled = False
                    PMACS12Vintload.DefInstance.Switch12(N).Enabled = False

                    PMACS48Vintload.DefInstance.LabelIntLoad48(N).Enabled = False
                    PMACS48Vintload.DefInstance.IntLoad48(N).Enabled = False
                    PMACS48Vintload.DefInstance.Switch48(N).Enabled = False

                Next N
                For N = 0 To 1
                    PMACSintload.DefInstance.LabelIntLoad5(N).Enabled = False
                    PMACSintload.DefInstance.IntLoad5(N).Enabled = False
                    PMACSintload.DefInstance.Switch5(N).Enabled = False

                    PMACS5Vintload.DefInstance.LabelIntLoad5(N).Enabled = False
                    PMACS5Vintload.DefInstance.IntLoad5(N).Enabled = False
                    PMACS5Vintload.DefInstance.Switch5(N).Enabled = False

                Next N

                ' Ground-fault setpoint, restart, pause and test controls are both hidden and
                ' disabled for remote clients, and the status shows "Disabled!".
                PMACSgroundfault.DefInstance.Set400V.Visible = False
                PMACSgroundfault.DefInstance.Set400V.Enabled = False
                PMACSgroundfault.DefInstance.Set48V.Visible = False
                PMACSgroundfault.DefInstance.Set48V.Enabled = False
                PMACSgroundfault.DefInstance.GFRestart.Visible = False
                PMACSgroundfault.DefInstance.GFRestart.Enabled = False
                PMACSgroundfault.DefInstance.PauseGFDetection.Visible = False
                PMACSgroundfault.DefInstance.PauseGFDetection.Enabled = False
                PMACSgroundfault.DefInstance.GFTesting.Visible = False
                PMACSgroundfault.DefInstance.GFTesting.Enabled = False
                PMACSgroundfault.DefInstance.GFDetect.Text = "Disabled!"
                PMACSgroundfault.DefInstance.GFDetectStatus.Visible = True

                ' Menu commands that change load or shore state are switched off on each screen
                ' that offers them.
                PMACSmain.DefInstance.mnuDisconnect.Enabled = False

                PMACS12Vintload.DefInstance.mnuDefault.Enabled = False

                PMACS48Vintload.DefInstance.mnuDefault.Enabled = False

                PMACSintload.DefInstance.mnuDisconnect.Enabled = False

                PMACSextload.DefInstance.mnuDefault.Enabled = False

                PMACSshore.DefInstance.ShoreSupplyManagement.Enabled = False
                PMACSshore.DefInstance.ShoreSupplyManagement.Visible = False

                PMACSshore.DefInstance.Label13.Visible = True
                PMACSshore.DefInstance.Label14.Visible = True

            End If
            Variables.counter = 1

            ' The caption of this startup form is cleared.
            Me.Text = ""

            ' The alarm grid must be initialized before the two AddAlarmLineToDataGrid calls
            ' further down write into it.
            DataGridModules.InitializeAlarmGrid()

            'Initialize AlarmEvents Structure
            For N = 0 To 1
                ' Both converters start with no pending change and an old OK value of 1, so the
                ' first reading is compared against these seeds.
                Variables.MVConverters(N).ConverterChangeType = 0
                Variables.MVConverters(N).ConverterChange = False
                Variables.MVConverters(N).ConverterOldOK = 1
                Variables.MVConverters(N).ConverterOldS2 = 0
                Variables.MVConverters(N).ConverterOldStatus = 0
            Next N
            For N = 0 To 7
                ' External loads start with an old current limit of 1.0 and an old state of -1, no
                ' pending change and change type 0 on both the 400 V and 48 V sides.
                Variables.Loads(N).Load48OldCurrentLimit = 1.0#
                Variables.Loads(N).Load400OldCurrentLimit = 1.0#
                Variables.Loads(N).Load400OldState = -1
                Variables.Loads(N).Load48OldState = -1
                Variables.Loads(N).Change400 = False
                Variables.Loads(N).Change48 = False
                Variables.Loads(N).ChangeType400 = 0
                Variables.Loads(N).ChangeType48 = 0
            Next N
            'initialize default current limit for loads
            Variables.IntLoads48(0).DefaultCurrentLimit = 2.0#
            Variables.IntLoads48(1).DefaultCurrentLimit = 2.0#
            Variables.IntLoads48(2).DefaultCurrentLimit = 1.0#
            Variables.IntLoads48(3).DefaultCurrentLimit = 2.0#
            Variables.IntLoads48(4).DefaultCurrentLimit = 2.0#
            Variables.IntLoads48(5).DefaultCurrentLimit = 2.0#
            Variables.IntLoads48(6).DefaultCurrentLimit = 2.0#
            ' The names and default limits are index-aligned with the IntLoads48 slots, and the
            ' service-list mapping further down relies on that order.
            Variables.IntLoads48(0).LoadName = "NE Switch West"
            Variables.IntLoads48(1).LoadName = "EDFA West"
            Variables.IntLoads48(2).LoadName = "internal/12/v48"
            Variables.IntLoads48(3).LoadName = "NE Switch East"
            Variables.IntLoads48(4).LoadName = "EDFA East"
            Variables.IntLoads48(5).LoadName = "OBC A"
            Variables.IntLoads48(6).LoadName = "OBC B"

            'new: 1/16/07
            Variables.IntLoads12(0).DefaultCurrentLimit = 8.0#
            Variables.IntLoads12(1).DefaultCurrentLimit = 8.0#
            Variables.IntLoads12(2).DefaultCurrentLimit = 2.0#
            Variables.IntLoads12(3).DefaultCurrentLimit = 2.0#
            Variables.IntLoads12(4).DefaultCurrentLimit = 2.0#
            Variables.IntLoads12(5).DefaultCurrentLimit = 2.0#
            Variables.IntLoads12(6).DefaultCurrentLimit = 2.0#
            Variables.IntLoads12(0).LoadName = "CISCO 01"
            Variables.IntLoads12(1).LoadName = "CISCO 02"
            Variables.IntLoads12(2).LoadName = "OE W75"
            Variables.IntLoads12(3).LoadName = "CYCLADES"
            Variables.IntLoads12(4).LoadName = "OE E75"
            Variables.IntLoads12(5).LoadName = "OE E98"
            Variables.IntLoads12(6).LoadName = "OE W98"

            'new: 1/13/07--2 new loads at new bus
            Variables.IntLoads5(0).DefaultCurrentLimit = 1.0#
            Variables.IntLoads5(1).DefaultCurrentLimit = 1.0#
            Variables.IntLoads5(0).LoadName = "internal/1/v5"
            Variables.IntLoads5(1).LoadName = "internal/2/v5"

            'Science
            Variables.Science.GFTestSetpoint = 100.0#
            Variables.Science.GF400HighSetpoint = 100.0#
            Variables.Science.GF400LowSetpoint = 100.0#
            Variables.Science.GF48HighSetpoint = 100.0#
            Variables.Science.GF48LowSetpoint = 100.0#
            ' Ground-fault currents and flags are seeded before GFInitialize runs.
            Variables.GFCurrent400V = 10
            Variables.GFCurrent400VR = 10
            Variables.GFCurrent48V = 10
            Variables.GFCurrent48VR = 10
            Variables.GF400V = False
            Variables.GF400VR = False
            Variables.GF48V = False
            Variables.GF48VR = False

            'GF port--
            Initialization.GFInitialize(Variables.Science)
            ' GFInitialize receives Science after the setpoints above are assigned. The abort flag
            ' is cleared only afterwards, so the check thread is not left marked for abort.
            Variables.wantAbortGfCheckThread = False

            Variables.Shore.ShoreState = 1

            'state estimation--initial condition
            seconds = EMS.StateEstimation(Variables.SSV(Variables.SNSize), Variables.SSI(Variables.SNSize), Variables.SNV(Variables.SNSize))

            ' The initial state estimation above passes the element at index SNSize of each of
            ' SSV, SSI and SNV.
            Try

                ' On success the old state and status are copied from the fresh values, so the
                ' first periodic refresh sees no change.
                Variables.NPCState = objLoad.getNPCState
                Variables.NPCOldState = Variables.NPCState
                Variables.globalNPCStatus = True  'this is global status refresh in loaddata
                Variables.globalNPCOldStatus = Variables.globalNPCStatus

            Catch ERROR_NPC_state As Exception
                ' On failure the old state becomes 0 and the status becomes False. NPCState keeps
                ' the 0 set earlier, so the sensor and load blocks below are not entered.
                Variables.NPCOldState = 0
                Variables.globalNPCStatus = False
                Variables.globalNPCOldStatus = Variables.globalNPCStatus
                Beep()
                ' Userevice is reused here as the message buffer; the alert text holds the shared
                ' timestamp, likely causes and the full exception text.
                Userevice = "On " & Variables.SystemUTCTime & " (UTC)" & vbCrLf
                Userevice = Userevice & "Error in getting Node Power Controller status over network in Function LoadDataVersionWithCriticalCodeProtected()." & vbCrLf & vbCrLf
                Userevice = Userevice & "Possible reasons include the following:" & vbCrLf
                Userevice = Userevice & "1. Server could be offline." & vbCrLf
                Userevice = Userevice & "2. Network cable could be disconnected." & vbCrLf & vbCrLf

                Userevice = Userevice & "Exact text of exception error information is as follows:" & vbCrLf
                Userevice = Userevice & ERROR_NPC_state.ToString & vbCrLf

                WriteAndAlert.ShowMessage(Userevice)

                ' globalLastReqestSoapCount is set to 9999 in every service-failure path of this
                ' method.
                Variables.globalLastReqestSoapCount = 9999

            End Try

            'Psc state
            Try

                ' This mirrors the NPC call; a PSC failure alone does not stop the sensor or load
                ' blocks, which only test the NPC values.
                Variables.PSCState = objLoad.getPSCState
                Variables.PSCOldState = Variables.PSCState
                Variables.globalPSCStatus = True  'this is global status refresh in loaddata
                Variables.globalPSCOldStatus = Variables.globalPSCStatus


            Catch ERROR_PSC_state As Exception
                Variables.PSCOldState = 0
                Variables.globalPSCStatus = False
                Variables.globalPSCOldStatus = Variables.globalPSCStatus
                Beep()

                Userevice = "On " & Variables.SystemUTCTime & " (UTC)" & vbCrLf
                Userevice = Userevice & "Error in getting Power Supply Controller status over network in Function LoadDataVersionWithCriticalCodeProtected()." & vbCrLf & vbCrLf
                Userevice = Userevice & "Possible reasons include the following:" & vbCrLf
                Userevice = Userevice & "1. Server could be offline." & vbCrLf
                Userevice = Userevice & "2. Network cable could be disconnected." & vbCrLf & vbCrLf

                Userevice = Userevice & "Exact text of exception error information is as follows:" & vbCrLf
                Userevice = Userevice & ERROR_PSC_state.ToString & vbCrLf

                WriteAndAlert.ShowMessage(Userevice)

                Variables.globalLastReqestSoapCount = 9999

            End Try


            ' Both lines carry the shared start time; the last argument selects the entry kind,
            ' which DataGridModules interprets.
            DataGridModules.AddAlarmLineToDataGrid(Variables.SystemUTCTime, 0, 0, 0, 8)
            DataGridModules.AddAlarmLineToDataGrid(Variables.SystemUTCTime, 0, 0, 0, 9)

            'initialization

            Variables.SensorFilterLength = 60

            ' SensorFilterLength is set just above because the ReDim below sizes the filter window
            ' from it.
            If Variables.globalNPCStatus = True And Variables.NPCState = 1 Then
                'Sensors
                Try
                    Host = "/1/sensor"
                    objSensor = objLoad.getSensors(Host)
                    ' The sensor count comes from the service reply. With 12 sensors, Sensors
                    ' becomes a 12 by 60 array with 720 slots, and FilteredSensors gets 12 slots.
                    Variables.sensornum = objSensor.data.Length
                    ReDim Variables.Sensors(Variables.sensornum - 1, Variables.SensorFilterLength - 1)
                    ReDim Variables.FilteredSensors(Variables.sensornum - 1)
                Catch ERROR_No_Sensor As Exception
                    Beep()
                    Variables.globalLastReqestSoapCount = 9999
                End Try
            End If

            ' Load state is seeded only for the local console (LoginType 1), and only when the
            ' node controller answered with state 1. Remote clients and an unreachable node leave
            ' the IntLoads old-state fields untouched. A failed getLoads only beeps, and startup
            ' continues.
            If (Variables.globalNPCStatus = True And Variables.NPCState = 1) And Variables.LoginType = 1 Then
                ' The whole seeding sits in one Try. If the load list is shorter than an index
                ' used below, the error jumps to the Catch, and the remaining loads keep their
                ' earlier values.
                Try
                Host = "/1/internal"
                objLoadList = objLoad.getLoads(Host)

                'Internal Loads
                For N = 0 To 6

                    ' The host suffix is always one more than the list index read below: the 48 V
                    ' loads use hosts 10 to 16 and list entries 9 to 15.
                    SensorName = CStr(N + 10)
                    Host = "/1/internal/" & SensorName

                    Variables.IntLoads48(N).Change = False
                    Variables.IntLoads48(N).ChangeType = 0
                    ' The old limit is seeded from the default, so a later comparison against the
                    ' service value starts from the configured limit.
                    Variables.IntLoads48(N).LoadOldCurrentLimit = Variables.IntLoads48(N).DefaultCurrentLimit
                    Variables.IntLoads48(N).LoadOldState = 0

                    objLoadUpdate.name = Variables.IntLoads48(N).LoadName

                    ' Limits are scaled by 1000 for the service, so a default of 2.0 becomes 2000.
                    objLoadUpdate.current_limit = Variables.IntLoads48(N).DefaultCurrentLimit * 1000

                    objLoadUpdate.state = objLoadList.data(N + 9).switch

                Next N

                For N = 0 To 6

                    ' The 12 V loads use hosts 3 to 9 and list entries 2 to 8.
                    SensorName = CStr(N + 3)
                    Host = "/1/internal/" & SensorName

                    Variables.IntLoads12(N).Change = False
                    Variables.IntLoads12(N).ChangeType = 0
                    Variables.IntLoads12(N).LoadOldCurrentLimit = Variables.IntLoads12(N).DefaultCurrentLimit
                    Variables.IntLoads12(N).LoadOldState = 0

                    objLoadUpdate.name = Variables.IntLoads12(N).LoadName

                    objLoadUpdate.current_limit = Variables.IntLoads12(N).DefaultCurrentLimit * 1000

                    ' Each switch value is read from the list; with Option Strict Off it is
                    ' converted implicitly to the type of state.
                    objLoadUpdate.state = objLoadList.data(N + 2).switch


                Next N

                For N = 0 To 1

                    ' The 5 V loads use hosts 1 and 2 and list entries 0 and 1. Together with the
                    ' loops above, this needs a list of at least 16 entries.
                    SensorName = CStr(N + 1)
                    Host = "/1/internal/" & SensorName

                    Variables.IntLoads5(N).Change = False
                    Variables.IntLoads5(N).ChangeType = 0
                    Variables.IntLoads5(N).LoadOldCurrentLimit = Variables.IntLoads5(N).DefaultCurrentLimit
                    Variables.IntLoads5(N).LoadOldState = 0

                    objLoadUpdate.name = Variables.IntLoads5(N).LoadName

                    objLoadUpdate.current_limit = Variables.IntLoads5(N).DefaultCurrentLimit * 1000

                    objLoadUpdate.state = objLoadList.data(N).switch

                Next

                Catch ERROR_No_Load As Exception
                    ' A load-list failure only beeps and sets the request count, and startup
                    ' continues.
                    Beep()
                    Variables.globalLastReqestSoapCount = 9999
                End Try
            End If

            'max row size for alarm events data grid
            Variables.ShoreMaxRowNumber = 7200
            ' Each alarm-event grid is capped at 7200 rows.
            Variables.ScienceMaxRowNumber = 7200
            Variables.SEMaxRowNumber = 7200
            Variables.SensorFilterCounter = 0

            ' The main screen is shown only after all shared state is seeded, so its first display
            ' reads initialized values.
            PMACSmain.DefInstance.Show()

    End Sub

    Private Sub mnuMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMain.Click
        ' Each menu item shows the default form, which builds a new one if the previous one was
        ' closed and disposed.
        PMACSmain.DefInstance.Show()
    End Sub


    Private Sub mnuShore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShore.Click
        PMACSshore.DefInstance.Show()
    End Sub

    Private Sub mnuExtLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExtLoad.Click
        PMACSextload.DefInstance.Show()
    End Sub

    Private Sub mnuIntLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad.Click
        PMACSintload.DefInstance.Show()
    End Sub

    Private Sub mnuEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEvents.Click
        PMACSalarm.DefInstance.Show()
    End Sub

    ''' <summary>
    ''' Closing the PMACS window ends the program as File > Exit does: the worker threads are
    ''' foreground threads that never return, so the process itself is ended.
    ''' </summary>
    Private Sub PMACSstartup_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        End
    End Sub

End Class
