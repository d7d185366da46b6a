' Stand-in for the science node's SOAP server (the node power controller and the shore power
' supply controller). It commands no hardware: it holds a node in memory, computes every answer
' from it, and lets each set call change it.
Imports System.Globalization

Public Class Load
    Public Id, Name, Bus As String
    Public Port As Integer
    Public Switch, Deadface As Integer
    Public Breaker As Integer = 1   ' 1 closed, 0 tripped
    Public CurrentLimit As Integer  ' mA
    Public Demand As Integer        ' mA the load draws when switched on
    Public ErrorText As String = "n/a"

    ''' <summary>Current in mA: the demand when connected and switched on, else 0.</summary>
    Public ReadOnly Property Current() As Integer
        Get
            If Switch = 1 AndAlso Deadface = 1 Then Return Demand
            Return 0
        End Get
    End Property
End Class

Public Class Node
    Public Const CableResistance As Double = 60.0   ' ohms, as the program's RL
    Public Const BasePower As Double = 150.0        ' W the node itself uses

    Public NPCState As Integer = 1
    Public PSCState As Integer = 1
    Public SPSState As Integer = 1
    Public SPSVoltage As Integer = -5000   ' V
    Public SPSCurrentLimit As Integer = 5000 ' mA
    Public SPSTc As Integer = 50            ' V/s
    Public ReadOnly External As New List(Of Load)   ' 48 V sides of loads 1-8, then their 400 V sides
    Public ReadOnly Internal As New List(Of Load)   ' loads 1-16
    Public ReadOnly Sensors As New List(Of KeyValuePair(Of String, Double))
    Public ReadOnly GroundFault As New Dictionary(Of String, Integer) From {{"v400", 10}, {"v400r", 12}, {"v48", 8}, {"v48r", 9}, {"test", 150}}

    Private Shared ReadOnly SensorNames() As String = {"temp/mv/1", "temp/mv/2", "temp/mv/3", "temp/mv/4", "temp/mv/5", "temp/mv/6", "temp/mv/7", "temp/mv/8",
        "temp/ilc", "temp/bm", "temp/xlc/a", "temp/xlc/b", "temp/idc", "temp/cisco/01", "temp/cisco/02", "temp/oe/w75", "temp/oe/e75",
        "temp/ne/switch/e75", "temp/ne/switch/w75", "temp/top", "temp/bottom", "temp/tbd1", "humidity", "pressure/fluid", "pressure/mv", "pressure/lv"}

    Public Sub New()
        For Each side As String In {"v48", "v400"}
            For n As Integer = 1 To 8
                External.Add(New Load With {.Id = "/1/external/" & n & "/" & side, .Name = "Load " & n, .Bus = side, .Port = n,
                    .CurrentLimit = 1000, .Demand = If(side = "v400", 400, 250) + 10 * n})
            Next
        Next
        For n As Integer = 1 To 16
            Dim bus As String = If(n <= 2, "v5", If(n <= 9, "v12", "v48"))
            Internal.Add(New Load With {.Id = "/1/internal/" & n, .Name = "internal/" & n & "/" & bus, .Bus = bus, .Port = n,
                .Switch = 1, .Deadface = 1, .CurrentLimit = 2000, .Demand = 100 + 20 * n})
        Next
        For i As Integer = 0 To SensorNames.Length - 1
            Dim value As Double = 15.0 + i * 0.5
            If SensorNames(i) = "humidity" Then value = 35.0
            If SensorNames(i).StartsWith("pressure") Then value = 14.7
            Sensors.Add(New KeyValuePair(Of String, Double)(SensorNames(i), value))
        Next
    End Sub

    Public Shared Function Units(ByVal SensorName As String) As String
        If SensorName = "humidity" Then Return "%"
        If SensorName.StartsWith("pressure") Then Return "psi"
        Return "C"
    End Function

    Public Function FindLoad(ByVal Id As String) As Load
        For Each l As Load In External
            If l.Id = Id Then Return l
        Next
        For Each l As Load In Internal
            If l.Id = Id Then Return l
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' State -1 opens the deadface, 0 connects the load switched off, 1 switches it on and resets
    ''' its breaker (1 closed). A limit of 0 or no name leaves the load's own. A load drawing more than its
    ''' limit trips its breaker.
    ''' </summary>
    Public Function SetLoad(ByVal Id As String, ByVal State As Integer, ByVal CurrentLimit As Integer, ByVal Name As String) As String
        Dim l As Load = FindLoad(Id)
        If l Is Nothing Then Return "unknown load " & Id
        l.Deadface = If(State = -1, 0, 1)
        l.Switch = If(State = 1, 1, 0)
        If State = 1 Then l.Breaker = 1 : l.ErrorText = "n/a"
        If CurrentLimit > 0 Then l.CurrentLimit = CurrentLimit
        If Not String.IsNullOrEmpty(Name) Then l.Name = Name
        CheckBreakers()
        Return "ok"
    End Function

    Public Sub CheckBreakers()
        For Each l As Load In External.Concat(Internal)
            If l.Current > l.CurrentLimit Then
                l.Switch = 0
                l.Breaker = 0
                l.ErrorText = "ovc"
            End If
        Next
    End Sub

    Public Function BusVoltage(ByVal Bus As String) As Integer
        Select Case Bus
            Case "v400" : Return 375000
            Case "v48" : Return 48000
            Case "v12" : Return 12000
            Case Else : Return 5000
        End Select
    End Function

    Public Function BusCurrent(ByVal Loads As IEnumerable(Of Load), ByVal Bus As String) As Integer
        Return Loads.Where(Function(l) l.Bus = Bus).Sum(Function(l) l.Current)
    End Function

    ''' <summary>Watts the node draws: its own use and every load's bus voltage times current.</summary>
    Public Function NodePower() As Double
        If SPSState <> 1 Then Return 0
        Return BasePower + External.Concat(Internal).Sum(Function(l) BusVoltage(l.Bus) / 1000.0 * l.Current / 1000.0)
    End Function

    ''' <summary>Amps in the cable: the node's power over the supply's voltage.</summary>
    Public Function CableCurrent() As Double
        If SPSState <> 1 OrElse SPSVoltage = 0 Then Return 0
        Return NodePower() / Math.Abs(SPSVoltage)
    End Function

    ''' <summary>Volts at the node: the supply's voltage less the drop across the cable.</summary>
    Public Function NodeVoltage() As Double
        If SPSState <> 1 Then Return 0
        Return SPSVoltage + Math.Sign(SPSVoltage) * CableResistance * CableCurrent()
    End Function

    ''' <summary>The node controller answers only while the shore supply powers the node.</summary>
    Public Function NodeControllerState() As Integer
        If SPSState <> 1 Then Return 0
        Return NPCState
    End Function

    ''' <summary>
    ''' Changes a value the node reports: npc, psc, sps (0/1), gf/BUS (uA), sensor/NAME,
    ''' demand/ID without its leading slash (mA).
    ''' </summary>
    Public Sub SetValue(ByVal Key As String, ByVal Value As String)
        Dim number As Double = Double.Parse(Value, CultureInfo.InvariantCulture)
        If Key = "npc" Then
            NPCState = CInt(number)
        ElseIf Key = "psc" Then
            PSCState = CInt(number)
        ElseIf Key = "sps" Then
            SPSState = CInt(number)
        ElseIf Key.StartsWith("gf/") Then
            GroundFault(Key.Substring(3)) = CInt(number)
        ElseIf Key.StartsWith("sensor/") Then
            Dim name As String = Key.Substring(7)
            Dim i As Integer = Sensors.FindIndex(Function(s) s.Key = name)
            If i < 0 Then Throw New ArgumentException("No sensor " & name)
            Sensors(i) = New KeyValuePair(Of String, Double)(name, number)
        ElseIf Key.StartsWith("demand/") Then
            Dim l As Load = FindLoad("/" & Key.Substring(7))
            If l Is Nothing Then Throw New ArgumentException("No load " & Key)
            l.Demand = CInt(number)
            CheckBreakers()
        Else
            Throw New ArgumentException("Unknown value " & Key)
        End If
    End Sub
End Class
