''' <summary>
''' The program's global state, read and written by every screen and worker, as Variables.X and as
''' bare X.
''' </summary>
Module Variables

    'login: 0 none, 1 console, 2 remote client
    Public LoginType As Integer
    ''' <summary>
    ''' Module-level fields with no initializer start at their type's default: False for each
    ''' Boolean and 0 for each Integer. So every flag and count in this module is off or zero until
    ''' some code assigns it.
    ''' </summary>
    Public activeFlag As Boolean
    Public MessageBottom As Boolean
    Public RunFaultLocation As Boolean

    'start folder and time stamps
    Public BaseDir As String
    ''' <summary>
    ''' The UTC stamps are Strings with no initializer, so each is Nothing rather than an empty
    ''' string until assigned.
    ''' </summary>
    Public SystemUTCTime, ExtUTCTime, IntUTCTime, BusUTCTime, SensorUTCTime, MVConverterUTCTime As String
    Public Exttsecs, Exttusecs, Inttsecs, Inttusecs, Bustsecs, Bustusecs As Integer
    Public Sensortsecs, Sensortusecs, MVConvertertsecs, MVConvertertusecs As Integer

    Public counter As Integer
    Public MessageCount As Integer
    Public lockCriticalCodeCount As Integer

    'node and power supply controllers
    Public NPCState, NPCOldState, PSCState, PSCOldState, NPCChangeType, PSCChangeType As Integer
    Public NPCChange, PSCChange As Boolean
    Public globalNPCStatus, globalNPCOldStatus, globalPSCStatus, globalPSCOldStatus As Boolean

    'data grid sizes
    Public ShoreMaxRowNumber As Integer = 7200
    ''' <summary>
    ''' Each grid limit is a separate field, so changing ShoreMaxRowNumber leaves these two at 7200.
    ''' </summary>
    Public ScienceMaxRowNumber As Integer = 7200
    Public SEMaxRowNumber As Integer = 7200

    'worker threads' request counters: 9999 marks a failure
    Public globalRequestSoapRotateCount, globalLastReqestSoapCount As Integer
    Public globalGFbusSoapRotateCounter, globalLastGFbusSoapRotateCounter As Integer

    'ground fault currents in uA
    Public globalGFCurrent, GFCurrent400V, GFCurrent400VR, GFCurrent48V, GFCurrent48VR As Integer
    Public GF400V, GF400VR, GF48V, GF48VR As Boolean
    Public GF400VReady, GF400VRReady, GF48VReady, GF48VRReady As Boolean

    Public GotExtLoadData, GotIntLoadData, GotBusData, GotSensorData, GotMVData, GotShoreData, GotGFData As Boolean

    Public FirstEventFlagNPC, FirstEventFlagNPCState, FirstEventFlagPSC, FirstEventFlagPSCState As Boolean
    Public FirstEventFlagExtLoad, FirstEventFlagIntLoad, FirstEventFlagBus, FirstEventFlagSensor As Boolean
    Public FirstEventFlagMV, FirstEventFlagShore, FirstEventFlagGF, FirstEventFlagGF400, FirstEventFlagGF48 As Boolean
    Public FirstEventFlagGF400Com, FirstEventFlagGF48Com, FirstEventFlagGFUnknown As Boolean

    'hand-over between the worker threads and the screens
    Public ChildThreadHasGotNewValues, ChildThreadHasGotNewScienceValues, ChildThreadHasGotNewShoreValues As Boolean
    Public GroundFaultChildThreadHasGotNewValues As Boolean
    Public wantToInvokeSoapLoadDataMethod, wantToInvokeSoapGroundFaultCheckMethod, wantGFchildThreadToInvokeSoapMethod As Boolean
    Public wantPauseLoadDataThread, wantPauseGfCheckThread, wantAbortGfCheckThread As Boolean
    Public globalHaveCalledTimerLoadDataTick, globalHaveCalledGroundFaultTimerTickOnce, globalWantUpdateGfTestSwitchGraphics As Boolean

    'sensors
    Public sensornum As Integer
    ''' <summary>
    ''' SensorFilterCounter starts at 0 while SensorFilterLength starts at 60, and nothing here
    ''' holds the counter within that length.
    ''' </summary>
    Public SensorFilterLength As Integer = 60
    Public SensorFilterCounter As Integer
    ''' <summary>
    ''' Sensors has two dimensions and FilteredSensors one, but neither has bounds, so both stay
    ''' Nothing until some code sizes them with ReDim or New.
    ''' </summary>
    Public Sensors(,) As DataStructures.Sensor
    Public FilteredSensors() As DataStructures.Sensor

    'power and state estimation
    Public RL As Double = 60.0#
    Public TotalAvailablePower, PowerWet, PowerDry As Double
    ''' <summary>
    ''' H, R and x_est give an upper bound of 2 in each dimension, so each is a 3 by 3 Double matrix
    ''' of zeros at start.
    ''' </summary>
    Public H(2, 2), R(2, 2) As Double
    Public x_est(2, 2) As Double
    Public SNSize As Integer
    ''' <summary>
    ''' SSV, SSI and SNV each start with one element, index 0, holding 0.0. SNSize is a separate
    ''' Integer and nothing here ties it to their length.
    ''' </summary>
    Public SSV(0), SSI(0), SNV(0) As Double

    'the node's parts
    Public Loads(7) As DataStructures.Load
    ''' <summary>
    ''' An array bound in VB is the top index, so Loads holds 8 entries (0 to 7), IntLoads48 and
    ''' IntLoads12 hold 7 each, IntLoads5 and MVConverters 2 each, and LowVoltageBus 6.
    ''' </summary>
    Public IntLoads48(6) As DataStructures.IntLoad48
    Public IntLoads12(6) As DataStructures.IntLoad12
    Public IntLoads5(1) As DataStructures.IntLoad5
    Public MVConverters(1) As DataStructures.MVConverter
    Public LowVoltageBus(5) As DataStructures.Bus
    Public Science As DataStructures.ScienceNode
    Public Shore As DataStructures.ShoreStation

    'last replies of the node's server
    Public globalExtLoadListType, globalIntLoadListType As edu.bellanex.calveto.aloha.loadListType
    Public globalBusListType As edu.bellanex.calveto.aloha.busListType
    Public globalSensorListType As edu.bellanex.calveto.aloha.sensorListType
    Public globalMVType As edu.bellanex.calveto.aloha.mvType
    Public globalSpsType As edu.bellanex.calveto.aloha.spsType

    'data grids
    Public TableShoreData, TableShoreDataDum, TableScienceData, TableScienceDataDum As DataTable
    ''' <summary>
    ''' DataTable and DataSet are classes, so every table and data set here, each with its Dum twin,
    ''' is Nothing until some code creates it.
    ''' </summary>
    Public TableSEData, TableSEDataDum, TableAlarmData, TableAlarmDataDum As DataTable
    Public DatasetForShoreData, DatasetForShoreDataDum, DatasetForScienceData, DatasetForScienceDataDum As DataSet
    Public DatasetForSEData, DatasetForSEDataDum, DatasetForAlarmData, DatasetForAlarmDataDum As DataSet

End Module
