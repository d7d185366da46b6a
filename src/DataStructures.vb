''' <summary>
''' Members of the module are shared by the whole program. Each structure is a value type, so
''' assigning one copies its fields. Changes made to a copy, such as the loop variable of a For Each
''' over an array, never reach the original.
''' </summary>
Module DataStructures


    'temporary load structure for message passing from Ethernet module
    Public Structure IntLoad12
        ''' <summary>
        ''' A new structure has Loadindex 0, so 0 alone cannot mark an unused entry.
        ''' </summary>
        Dim Loadindex As Short
        ''' <summary>
        ''' Load12SInt and Load12S are separate fields. Setting one never updates the other.
        ''' </summary>
        Dim Load12SInt As Integer       'load 12S mode in integer 
        Dim Load12S As Boolean          'on/off position of the switch
        Dim LoadVoltage As Double       'volts
        Dim LoadCurrentLimit As Double  'amps     'current limit (user set)
        Dim DefaultCurrentLimit As Double    'default current limit
        Dim LoadCurrent As Double       'amps
        ''' <summary>
        ''' Strings are Nothing until assigned. .Length on Nothing throws, while Len returns 0.
        ''' </summary>
        Dim LoadError As String        '3 character current error from load
        Dim LoadName As String         '3 character name of the load
        Dim LoadPort As Integer        'load specific for 400V
        Dim LoadState As Integer       'load specific for 400V
        ''' <summary>
        ''' Volts times amps gives watts, so 48 V at 2.5 A is 120 W.
        ''' </summary>
        Dim LoadPower As Double        'power in watts
        Dim Change As Boolean           'if true there is a change, false there is no change
        Dim ChangeType As Integer       'change types are 1= load turn on, 2= breaker/deadface/overload tripped, 3= reset error
        Dim LoadOldState As Integer    ' original value from ethernet
        Dim LoadOldCurrentLimit As Double 'original value from ethernet
    End Structure
    ''' <summary>
    ''' Same layout as IntLoad12, with 48 in the mode field names.
    ''' </summary>
    Public Structure IntLoad48
        Dim Loadindex As Short
        Dim Load48SInt As Integer       'load 48S mode in integer
        Dim Load48S As Boolean          'on/off position of the switch
        Dim LoadVoltage As Double       'volts
        Dim LoadCurrentLimit As Double  'amps     'current limit (user set)
        Dim DefaultCurrentLimit As Double    'default current limit
        Dim LoadCurrent As Double       'amps
        Dim LoadError As String        '3 character current error from load
        Dim LoadName As String         '3 character name of the load
        Dim LoadPort As Integer        'load specific for 400V
        Dim LoadState As Integer       'load specific for 400V
        Dim LoadPower As Double        'power in watts
        Dim Change As Boolean           'if true there is a change, false there is no change
        Dim ChangeType As Integer       'change types are 1= load turn on, 2= breaker/deadface/overload tripped, 3= reset error
        Dim LoadOldState As Integer    ' original value from ethernet
        Dim LoadOldCurrentLimit As Double 'original value from ethernet

    End Structure
    ''' <summary>
    ''' Same layout as IntLoad12, with 5 in the mode field names.
    ''' </summary>
    Public Structure IntLoad5
        Dim Loadindex As Short
        Dim Load5SInt As Integer       'load 5S mode in integer 
        Dim Load5S As Boolean          'on/off position of the switch
        Dim LoadVoltage As Double       'volts
        Dim LoadCurrentLimit As Double  'amps     'current limit (user set)
        Dim DefaultCurrentLimit As Double    'default current limit
        Dim LoadCurrent As Double       'amps
        Dim LoadError As String        '3 character current error from load
        Dim LoadName As String         '3 character name of the load
        Dim LoadPort As Integer        'load specific for 400V
        Dim LoadState As Integer       'load specific for 400V
        Dim LoadPower As Double        'power in watts
        Dim Change As Boolean           'if true there is a change, false there is no change
        Dim ChangeType As Integer       'change types are 1= load turn on, 2= breaker/deadface/overload tripped, 3= reset error
        Dim LoadOldState As Integer    ' original value from ethernet
        Dim LoadOldCurrentLimit As Double 'original value from ethernet

    End Structure

    'Load Structure
    Public Structure Load
        Dim Loadindex As Short
        Dim Load400Error As String        '3 character current error from load
        Dim Load48Error As String
        Dim Load400Name As String         '3 character name of the load
        Dim Load48Name As String         '3 character name of the load
        Dim LoadPort As Integer        'load specific for 400V
        Dim LoadState400 As Integer       'load specific for 400V
        Dim LoadState48 As Integer
        ''' <summary>
        ''' Each Int field and its Boolean counterpart are stored separately, and neither follows
        ''' the other.
        ''' </summary>
        Dim Load400SInt As Integer       'load 400S mode in integer 
        Dim Load400DInt As Integer
        Dim Load400BInt As Integer
        Dim Load48SInt As Integer
        Dim Load48DInt As Integer
        Dim Load48BInt As Integer
        Dim Load400S As Boolean          'on/off position of the switch
        Dim Load48S As Boolean
        Dim Load400D As Boolean          'on/off position of the switch
        Dim Load48D As Boolean
        Dim Load400B As Boolean          'on/off position of the switch
        Dim Load48B As Boolean
        ''' <summary>
        ''' A new Load has priority 0, outside the 1 to 3 range, until a value is set.
        ''' </summary>
        Dim LoadPrior As Short            'load prioity (1=high, 2=med, 3= low)
        Dim Load48CurrentLimit As Double  'amps     'current limit (user set)
        Dim Load400CurrentLimit As Double  'amps     'current limit (user set)
        Dim Load48Current As Double       'amps
        Dim Load400Current As Double       'amps
        Dim Load400OldState As Integer  ' original value from ethernet
        Dim Load400OldCurrentLimit As Double 'original value from ethernet
        Dim Load400OldBreaker As Boolean    'original value from ethernet
        Dim Load48OldBreaker As Boolean
        Dim Load48OldState As Integer    ' original value from ethernet
        Dim Load48OldCurrentLimit As Double 'original value from ethernet
        Dim Change400 As Boolean           'if true there is a change, false there is no change
        Dim Change48 As Boolean
        Dim ChangeType400 As Integer       'change types are 1= load turn on, 2= breaker/deadface/overload tripped, 3= reset error
        Dim ChangeType48 As Integer
    End Structure

    'MVCONVERTER Structure
    Public Structure MVConverter
        'MV BUS
        Dim ConverterName As String      'ex. "MVA" "MVB"
        ''' <summary>
        ''' A new MVConverter has status 0, which reads as fault until a real value is stored.
        ''' </summary>
        Dim ConverterStatus As Integer   '0=fault, 1=operational, 3=offline
        ''' <summary>
        ''' The default of 0 is neither good nor bad.
        ''' </summary>
        Dim ConverterOK As Integer       '1 = good, 2 = bad 
        ''' <summary>
        ''' This gives a range of 960 to 980 V.
        ''' </summary>
        Dim ConverterVoltage As Double        '970 +- 10V
        Dim ConverterCurrent As Double       'Amps
        Dim ConverterOutputVoltage As Double  '350 to 400V adjustable to answer shore power
        Dim ConverterOutputCurrent As Double 'Amps
        Dim ConverterCurrent_diff As Double
        ''' <summary>
        ''' This is Nothing until assigned, and four stages need ReDim ConverterStages(3). Copying
        ''' the structure copies only the array reference, so both copies share one array.
        ''' </summary>
        Dim ConverterStages() As Integer 'A1--'A4' or B1--B4 3= good 1= bad
        ''' <summary>
        ''' The default of 0 reads as closed until a value is stored.
        ''' </summary>
        Dim ConverterS2Open As Integer '1 =good, 0 = closed
        Dim ConverterChange As Boolean
        Dim ConverterChangeType As Integer
        Dim ConverterOldStatus As Integer
        Dim ConverterOldOK As Integer
        Dim ConverterOldS2 As Integer

    End Structure

    'SCIENCE NODE Strucure
    Public Structure ScienceNode
        ''' <summary>
        ''' Date and time are held as strings, so comparing them orders by text, not by time.
        ''' </summary>
        Dim Scidate As String
        Dim SciTime As String
        Dim SciVoltage As Double
        Dim SciCurrent As Double
        Dim SciPower As Double
        Dim SciVoltage400Bus As Double
        Dim SciVoltage48Bus As Double
        Dim SciCurrent400Bus As Double
        Dim SciCurrent48Bus As Double
        'MVA and MVB
        'Check if voltage drops below 800V for more then 30 us
        'First Gnd Fault detected is captured
        Dim FaultedBus As String
        ''' <summary>
        ''' Storing a Double here rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Dim FaultCurrent As Integer
        'VS Test Ground Fault Setpoint
        Dim GFTestSetpoint As Double
        'Ground Fault Monitoring High Limit Setpoint
        Dim GF400HighSetpoint As Double
        'Ground Fault Monitoring Low Limit Setpoint
        Dim GF400LowSetpoint As Double
        Dim GF48HighSetpoint As Double
        Dim GF48LowSetpoint As Double
    End Structure

    'SENSOR STRUCTURE
    Public Structure Sensor
        Dim SensorName As String
        Dim SensorValue As Double
        Dim SensorUnit As String
    End Structure

    'SHORESTATION STRUCTURE
    Public Structure ShoreStation
        Dim ShoreState As Integer
        Dim ShoreDate As String
        Dim ShoreTime As String
        Dim ShoreVoltage As Double
        Dim ShoreCurrent As Double
        Dim ShoreVoltageLimit As Double
        Dim ShoreCurrentLimit As Double
        Dim ShoreTc As Double
        Dim ShorePower As Double
    End Structure

    'Bus Structure
    Public Structure Bus
        Dim BusVoltage As Double
        Dim BusCurrent As Double
        Dim BusName As String
        ''' <summary>
        ''' Defaults to False, so a new Bus reports no fault until one is set.
        ''' </summary>
        Dim BusFault As Boolean
        Dim BusPower As Double
    End Structure

End Module
