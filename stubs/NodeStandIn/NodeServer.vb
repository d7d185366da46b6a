' Stand-in for the science node's SOAP server: speaks SOAP 1.1 RPC/encoded on loopback, as the
' client in pmacs.vb sends it, and answers from the in-memory Node. GET /set?KEY=VALUE changes a
' value the node reports (see Node.SetValue).
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml

Public Class NodeServer
    Private Const SoapEnv As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Public ReadOnly Node As New Node
    Private ReadOnly Listener As New HttpListener
    Private ReadOnly Gate As New Object

    Public Sub New(ByVal Port As Integer)
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
    End Sub

    Public Sub Start()
        Listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = Listener.GetContext()
            Catch
                Exit Do
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim status As Integer = 200
        Dim reply As String
        Try
            SyncLock Gate
                If context.Request.Url.AbsolutePath = "/set" Then
                    For Each key As String In context.Request.QueryString.AllKeys
                        Node.SetValue(key, context.Request.QueryString(key))
                    Next
                    reply = "ok"
                Else
                    reply = Envelope(Dispatch(New StreamReader(context.Request.InputStream).ReadToEnd()))
                End If
            End SyncLock
        Catch ex As Exception
            status = 500
            reply = Envelope("<SOAP-ENV:Fault><faultcode>SOAP-ENV:Server</faultcode><faultstring>" & SecurityElement(ex.Message) & "</faultstring></SOAP-ENV:Fault>")
        End Try
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(reply)
        context.Response.StatusCode = status
        context.Response.KeepAlive = False
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        Try
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Catch ex As IOException
            ' The client has hung up: it gets no answer, and the stand-in goes on serving.
            context.Response.Abort()
        End Try
    End Sub

    Private Shared Function SecurityElement(ByVal Text As String) As String
        Return System.Security.SecurityElement.Escape(Text)
    End Function

    Private Shared Function Envelope(ByVal Body As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<SOAP-ENV:Envelope xmlns:SOAP-ENV=""" & SoapEnv & """ xmlns:SOAP-ENC=""http://schemas.xmlsoap.org/soap/encoding/"" " &
            "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" " &
            "xmlns:ns=""http://pmacs.example/schema"" SOAP-ENV:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"">" &
            "<SOAP-ENV:Body>" & Body & "</SOAP-ENV:Body></SOAP-ENV:Envelope>"
    End Function

    ''' <summary>A parameter's element, following an href to the multi-ref element it names.</summary>
    Private Shared Function Parameter(ByVal Body As XmlElement, ByVal Method As XmlElement, ByVal Name As String) As XmlElement
        For Each child As XmlNode In Method.ChildNodes
            If TypeOf child Is XmlElement AndAlso child.LocalName = Name Then
                Dim element As XmlElement = CType(child, XmlElement)
                Dim href As String = element.GetAttribute("href")
                If href = "" Then Return element
                For Each other As XmlNode In Body.ChildNodes
                    If TypeOf other Is XmlElement AndAlso CType(other, XmlElement).GetAttribute("id") = href.TrimStart("#"c) Then Return CType(other, XmlElement)
                Next
            End If
        Next
        Throw New ArgumentException("Missing parameter " & Name)
    End Function

    Private Shared Function Member(ByVal Parent As XmlElement, ByVal Name As String) As String
        For Each child As XmlNode In Parent.ChildNodes
            If child.LocalName = Name AndAlso CType(child, XmlElement).GetAttribute("nil", "http://www.w3.org/2001/XMLSchema-instance") <> "true" Then Return child.InnerText
        Next
        Return Nothing
    End Function

    Private Function Dispatch(ByVal Request As String) As String
        Dim doc As New XmlDocument
        doc.LoadXml(Request)
        Dim body As XmlElement = CType(doc.GetElementsByTagName("Body", SoapEnv)(0), XmlElement)
        Dim method As XmlElement = Nothing
        For Each child As XmlNode In body.ChildNodes
            If TypeOf child Is XmlElement Then method = CType(child, XmlElement) : Exit For
        Next
        Dim result As String
        Select Case method.LocalName
            Case "getNPCState" : result = Int(Node.NodeControllerState())
            Case "getPSCState" : result = Int(Node.PSCState)
            Case "getLoads"
                Dim id As String = Parameter(body, method, "id").InnerText
                result = LoadList(If(id = "/1/external", Node.External, Node.Internal))
            Case "getBuses" : result = BusList()
            Case "getSensors" : result = SensorList()
            Case "getMV" : result = MV()
            Case "getSPS" : result = SPS()
            Case "checkGF" : result = Int(Node.GroundFault(Parameter(body, method, "id").InnerText))
            Case "setLoad"
                Dim update As XmlElement = Parameter(body, method, "newstate")
                result = Str(Node.SetLoad(Parameter(body, method, "id").InnerText, CInt(Member(update, "state")), CInt(If(Member(update, "current_limit"), "0")), Member(update, "name")))
            Case "setSPSState" : Node.SPSState = CInt(Parameter(body, method, "value").InnerText) : result = Str("ok")
            Case "setSPSVoltage" : Node.SPSVoltage = CInt(Parameter(body, method, "value").InnerText) : result = Str("ok")
            Case "setSPSCurrent" : Node.SPSCurrentLimit = CInt(Parameter(body, method, "value").InnerText) : result = Str("ok")
            Case "setSPSTc" : Node.SPSTc = CInt(Parameter(body, method, "value").InnerText) : result = Str("ok")
            Case Else : Throw New ArgumentException("Unknown method " & method.LocalName)
        End Select
        Return "<m:" & method.LocalName & "Response xmlns:m=""urn:pmacs-test"">" & result & "</m:" & method.LocalName & "Response>"
    End Function

    ''' <summary>The answer's return element, typed as the client's serializer needs it.</summary>
    Private Shared Function Result(ByVal Type As String, ByVal Inner As String) As String
        Return "<return xsi:type=""" & Type & """>" & Inner & "</return>"
    End Function

    Private Function Int(ByVal Value As Integer) As String
        Return Result("xsd:int", Value)
    End Function

    Private Function Str(ByVal Value As String) As String
        Return Result("xsd:string", SecurityElement(Value))
    End Function

    Private Shared Function Field(ByVal Name As String, ByVal Value As Object) As String
        Dim type As String = If(TypeOf Value Is String, "xsd:string", If(TypeOf Value Is Double, "xsd:double", "xsd:int"))
        Return "<" & Name & " xsi:type=""" & type & """>" & SecurityElement(Convert.ToString(Value, CultureInfo.InvariantCulture)) & "</" & Name & ">"
    End Function

    Private Shared Function Stamp() As String
        Dim since As TimeSpan = DateTime.UtcNow - New DateTime(1970, 1, 1)
        Return Field("tsecs", CInt(Math.Floor(since.TotalSeconds))) & Field("tusecs", CInt(since.Ticks Mod 10000000 \ 10))
    End Function

    Private Shared Function ArrayOf(ByVal Name As String, ByVal ItemType As String, ByVal Items As List(Of String)) As String
        Return "<" & Name & " xsi:type=""SOAP-ENC:Array"" SOAP-ENC:arrayType=""" & ItemType & "[" & Items.Count & "]"">" &
            String.Concat(Items.Select(Function(i) "<item" & If(ItemType.StartsWith("ns:"), " xsi:type=""" & ItemType & """", "") & ">" & i & "</item>")) & "</" & Name & ">"
    End Function

    Private Function LoadList(ByVal Loads As List(Of Load)) As String
        Dim items As New List(Of String)
        For Each l As Load In Loads
            items.Add(Field("port", l.Port) & Field("switch", l.Switch) & Field("deadface", l.Deadface) & Field("breaker", l.Breaker) &
                Field("bus", l.Bus) & Field("error", l.ErrorText) & Field("current", l.Current) & Field("current_limit", l.CurrentLimit) & Field("name", l.Name))
        Next
        Return Result("ns:loadListType", Stamp() & ArrayOf("data", "ns:loadType", items))
    End Function

    Private Function BusList() As String
        Dim items As New List(Of String)
        For Each bus As String In {"external/v400", "external/v48", "external/v5", "internal/v48", "internal/v12", "internal/v5"}
            Dim side As String = bus.Split("/"c)(1)
            Dim current As Integer = Node.BusCurrent(If(bus.StartsWith("external"), Node.External, Node.Internal), side)
            Dim voltage As Integer = If(Node.NodeControllerState() = 1, Node.BusVoltage(side), 0)
            items.Add(Field("current", current) & Field("voltage", voltage) & Field("name", bus))
        Next
        Return Result("ns:busListType", Stamp() & ArrayOf("data", "ns:busType", items))
    End Function

    Private Function SensorList() As String
        Dim items As New List(Of String)
        For Each s As KeyValuePair(Of String, Double) In Node.Sensors
            items.Add(Field("name", s.Key) & Field("units", Node.Units(s.Key)) & Field("value", s.Value))
        Next
        Return Result("ns:sensorListType", Stamp() & ArrayOf("data", "ns:sensorType", items))
    End Function

    ''' <summary>Both converters share the 400 V bus; each of six stages takes a sixth of the node's voltage.</summary>
    Private Function MV() As String
        Dim working As Integer = If(Node.NodeControllerState() = 1, 1, 0)
        Dim half400 As Integer = Node.BusCurrent(Node.External, "v400") \ 2
        Dim stages As New List(Of String)
        For i As Integer = 1 To 6
            stages.Add(CInt(Node.NodeVoltage() * 1000 / 6).ToString(CultureInfo.InvariantCulture))
        Next
        Return Result("ns:mvType", Stamp() & Field("voltage", CInt(Node.NodeVoltage() * 1000)) & Field("current", CInt(Node.CableCurrent() * 1000)) &
            Field("current_diff", 0) & Field("v400a", working * 375000) & Field("i400a", half400) & Field("v400b", working * 375000) & Field("i400b", half400) &
            Field("aworking", working) & Field("bworking", working) & Field("aok", working) & Field("bok", working) & Field("s2open", 0) &
            ArrayOf("astages", "xsd:int", stages) & ArrayOf("bstages", "xsd:int", stages))
    End Function

    Private Function SPS() As String
        Return Result("ns:spsType", Field("current", CInt(Node.CableCurrent() * 1000)) & Field("voltage", If(Node.SPSState = 1, Node.SPSVoltage, 0)) &
            Field("state", Node.SPSState) & Field("tc", Node.SPSTc))
    End Function
End Class
