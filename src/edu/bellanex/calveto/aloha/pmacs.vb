' Client proxy for a remote SOAP RPC service that reads loads, buses, sensors, MV, SPS, NPC and
' PSC state and ground-fault checks, and sends load, SPS and validator settings, mapping the
' SOAP-encoded replies onto the plain data classes declared after it. Every operation comes in
' three forms: a blocking call built on Invoke, and a Begin/End pair built on BeginInvoke and
' EndInvoke, where End must be handed the IAsyncResult its own Begin returned. Each form packs the
' arguments into an object array in parameter order and casts element 0 of the reply back to the
' declared return type. A load_service instance holds the endpoint in Url, which all its calls
' share. The data classes have no logic and only carry fields matched by name to the wire schema.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace edu.bellanex.calveto.aloha

    ''' <summary>
    ''' The SoapInclude entries register sensorType and busType with the SOAP serializer so encoded
    ''' replies carrying them can be mapped; both reach the wire only inside the data arrays of
    ''' sensorListType and busListType. DebuggerStepThrough makes the debugger step over these proxy
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="load_binding", [Namespace]:="http://203.0.113.15/wsdl/pmacs.wsdl"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(sensorType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(busType))>  _
    Public Class load_service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' A new instance points at the fixed endpoint unless PMACS_SERVICE_URL names another. Url is read when each call is made,
        ''' so changing it before a call redirects that call.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The default is assigned first, and the environment check below can only replace it;
            ' GetEnvironmentVariable gives Nothing when the variable is unset, and VB string
            ' comparison treats Nothing as equal to "", so unset and empty both keep this default.
            Me.Url = "http://203.0.113.15:8080/pmacs"
            ' PMACS_SERVICE_URL, where set, points every call at another server.
            If Environment.GetEnvironmentVariable("PMACS_SERVICE_URL") <> "" Then Me.Url = Environment.GetEnvironmentVariable("PMACS_SERVICE_URL")
        End Sub

        ''' <summary>
        ''' RPC style with SOAP encoding: the method name becomes the operation element, each
        ''' parameter becomes a part named after it, and the reply value is read from the part named
        ''' return, as the SoapElement on the return type says.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getLoad(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> loadType
            ' Invoke serializes id as the single request part, blocks until the reply arrives and
            ' returns the out values with the return value first; a SOAP fault surfaces as a
            ' SoapException and a transport failure as a WebException, so nothing is returned in
            ' those cases.
            Dim results() As Object = Me.Invoke("getLoad", New Object() {id})
            ' CType throws InvalidCastException if element 0 holds anything other than a loadType;
            ' a reply with no return value gives Nothing, which the cast passes through to the
            ' caller.
            Return CType(results(0),loadType)
        End Function

        ''' <summary>
        ''' Starts the same getLoad request without blocking; callback, if given, runs when it
        ''' completes, and asyncState comes back on the IAsyncResult for the caller's own
        ''' bookkeeping.
        ''' </summary>
        Public Function BegingetLoad(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getLoad", New Object() {id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from BegingetLoad; EndInvoke blocks until that call
        ''' finishes and rethrows any fault it hit. A handle from another Begin method yields that
        ''' operation's reply, and the cast then throws, e.g. a loadListType from BegingetLoads
        ''' fails here.
        ''' </summary>
        Public Function EndgetLoad(ByVal asyncResult As System.IAsyncResult) As loadType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),loadType)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getLoads(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> loadListType
            ' Takes the same single id argument as getLoad, but the reply is a loadListType whose
            ' data array holds loadType entries alongside tsecs and tusecs.
            Dim results() As Object = Me.Invoke("getLoads", New Object() {id})
            Return CType(results(0),loadListType)
        End Function

        Public Function BegingetLoads(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getLoads", New Object() {id}, callback, asyncState)
        End Function

        Public Function EndgetLoads(ByVal asyncResult As System.IAsyncResult) As loadListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),loadListType)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setLoad(ByVal id As String, ByVal newstate As loadUpdateType) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Arguments go out in parameter order, id then newstate, as parts with those names;
            ' newstate is serialized field by field as a loadUpdateType.
            Dim results() As Object = Me.Invoke("setLoad", New Object() {id, newstate})
            ' The reply is a plain String whose content the server decides; this proxy does not
            ' interpret it, so any success or error check is up to the caller.
            Return CType(results(0),String)
        End Function

        Public Function BeginsetLoad(ByVal id As String, ByVal newstate As loadUpdateType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setLoad", New Object() {id, newstate}, callback, asyncState)
        End Function

        Public Function EndsetLoad(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getBuses(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> busListType
            ' Reply is a busListType; each busType entry in its data array carries Integer current
            ' and voltage and a String name.
            Dim results() As Object = Me.Invoke("getBuses", New Object() {id})
            Return CType(results(0),busListType)
        End Function

        Public Function BegingetBuses(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBuses", New Object() {id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Pairs with BegingetBuses only; the cast to busListType fails for a handle from any other
        ''' Begin method.
        ''' </summary>
        Public Function EndgetBuses(ByVal asyncResult As System.IAsyncResult) As busListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),busListType)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getSensors(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> sensorListType
            ' Reply is a sensorListType, the one list whose entries carry a Double value and a
            ' units string.
            Dim results() As Object = Me.Invoke("getSensors", New Object() {id})
            Return CType(results(0),sensorListType)
        End Function

        Public Function BegingetSensors(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSensors", New Object() {id}, callback, asyncState)
        End Function

        Public Function EndgetSensors(ByVal asyncResult As System.IAsyncResult) As sensorListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),sensorListType)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setValidator(ByVal url As String, ByVal ns As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Inside this method the parameter url hides the Url property, because VB names ignore
            ' case, but Invoke reads Me.Url, so the request still goes to the endpoint chosen in
            ' the constructor; url and ns only travel as two string parts.
            Dim results() As Object = Me.Invoke("setValidator", New Object() {url, ns})
            Return CType(results(0),String)
        End Function

        Public Function BeginsetValidator(ByVal url As String, ByVal ns As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setValidator", New Object() {url, ns}, callback, asyncState)
        End Function

        Public Function EndsetValidator(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getMV(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> mvType
            ' Reply is an mvType, whose two stage arrays may be absent.
            Dim results() As Object = Me.Invoke("getMV", New Object() {id})
            Return CType(results(0),mvType)
        End Function

        Public Function BegingetMV(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMV", New Object() {id}, callback, asyncState)
        End Function

        Public Function EndgetMV(ByVal asyncResult As System.IAsyncResult) As mvType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),mvType)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function checkGF(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Integer
            ' The result is a bare Integer: if the reply carries no value, CType turns Nothing
            ' into 0, so an empty reply cannot be told apart from a genuine 0.
            Dim results() As Object = Me.Invoke("checkGF", New Object() {id})
            Return CType(results(0),Integer)
        End Function

        Public Function BegincheckGF(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("checkGF", New Object() {id}, callback, asyncState)
        End Function

        Public Function EndcheckGF(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getSPS(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> spsType
            Dim results() As Object = Me.Invoke("getSPS", New Object() {id})
            Return CType(results(0),spsType)
        End Function

        Public Function BegingetSPS(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSPS", New Object() {id}, callback, asyncState)
        End Function

        Public Function EndgetSPS(ByVal asyncResult As System.IAsyncResult) As spsType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),spsType)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSVoltage(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Only whole numbers fit the Integer parameter, so the caller converts any fractional
            ' setpoint first; the reply String is returned unchanged.
            Dim results() As Object = Me.Invoke("setSPSVoltage", New Object() {value})
            Return CType(results(0),String)
        End Function

        Public Function BeginsetSPSVoltage(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSVoltage", New Object() {value}, callback, asyncState)
        End Function

        Public Function EndsetSPSVoltage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSCurrent(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Same shape as setSPSVoltage: a single Integer part named value and the server's
            ' String reply returned as is.
            Dim results() As Object = Me.Invoke("setSPSCurrent", New Object() {value})
            Return CType(results(0),String)
        End Function

        Public Function BeginsetSPSCurrent(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSCurrent", New Object() {value}, callback, asyncState)
        End Function

        Public Function EndsetSPSCurrent(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSState(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Same one-Integer request and String reply as the other setSPS calls; the matching
            ' field read back by getSPS is spsType.state.
            Dim results() As Object = Me.Invoke("setSPSState", New Object() {value})
            Return CType(results(0),String)
        End Function

        Public Function BeginsetSPSState(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSState", New Object() {value}, callback, asyncState)
        End Function

        Public Function EndsetSPSState(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSTc(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Same shape again; the value read back by getSPS is spsType.tc.
            Dim results() As Object = Me.Invoke("setSPSTc", New Object() {value})
            Return CType(results(0),String)
        End Function

        Public Function BeginsetSPSTc(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSTc", New Object() {value}, callback, asyncState)
        End Function

        Public Function EndsetSPSTc(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getNPCState() As <System.Xml.Serialization.SoapElementAttribute("return")> Integer
            ' New Object(-1) {} has upper bound -1, so it is an empty array: the request carries
            ' the operation name and no parameters.
            Dim results() As Object = Me.Invoke("getNPCState", New Object(-1) {})
            Return CType(results(0),Integer)
        End Function

        Public Function BegingetNPCState(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getNPCState", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndgetNPCState(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getPSCState() As <System.Xml.Serialization.SoapElementAttribute("return")> Integer
            ' Same empty-argument request as getNPCState; as with checkGF, an empty reply casts to
            ' 0.
            Dim results() As Object = Me.Invoke("getPSCState", New Object(-1) {})
            Return CType(results(0),Integer)
        End Function

        Public Function BegingetPSCState(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPSCState", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndgetPSCState(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
    End Class

    ''' <summary>
    ''' Fields map by name to elements of the schema type named in the attribute. switch and error
    ''' are bracketed because they are VB keywords, and the brackets do not appear on the wire. No
    ''' field has an initializer, so elements missing from a reply leave 0 or Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("loadType", "http://pmacs.example/schema")>  _
    Public Class loadType
        Public port As Integer

        Public [switch] As Integer

        Public deadface As Integer

        Public breaker As Integer

        Public bus As String

        Public [error] As String

        Public current As Integer

        Public current_limit As Integer

        Public name As String
    End Class

    ''' <summary>
    ''' Reply of getSPS; its four Integer fields line up with the four Integer setters
    ''' (setSPSVoltage, setSPSCurrent, setSPSState, setSPSTc), though the proxy does not link them.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("spsType", "http://pmacs.example/schema")>  _
    Public Class spsType
        Public current As Integer

        Public voltage As Integer

        Public state As Integer

        Public tc As Integer
    End Class

    ''' <summary>
    ''' Reply of getMV; its scalar fields are all Integer, and the a and b pairs (aworking and
    ''' bworking, aok and bok, astages and bstages) carry the same reading for each side.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("mvType", "http://pmacs.example/schema")>  _
    Public Class mvType
        Public tsecs As Integer

        Public tusecs As Integer

        Public voltage As Integer

        Public current As Integer

        Public current_diff As Integer

        Public v400a As Integer

        Public v400b As Integer

        Public i400a As Integer

        Public i400b As Integer

        Public aworking As Integer

        Public bworking As Integer

        Public aok As Integer

        Public bok As Integer

        Public s2open As Integer

        ''' <summary>
        ''' astages and bstages have no initializer, so they stay Nothing unless the reply fills
        ''' them; check for Nothing before indexing or reading Length.
        ''' </summary>
        Public astages() As Integer

        Public bstages() As Integer
    End Class

    <System.Xml.Serialization.SoapTypeAttribute("sensorType", "http://pmacs.example/schema")>  _
    Public Class sensorType
        Public name As String

        Public units As String

        ''' <summary>
        ''' The only Double among these wire types; readings in every other class here arrive as
        ''' Integer.
        ''' </summary>
        Public value As Double
    End Class

    <System.Xml.Serialization.SoapTypeAttribute("sensorListType", "http://pmacs.example/schema")>  _
    Public Class sensorListType
        Public tsecs As Integer

        Public tusecs As Integer

        ''' <summary>
        ''' Left Nothing when the reply has no data element, as with the other list types.
        ''' </summary>
        Public data() As sensorType
    End Class

    <System.Xml.Serialization.SoapTypeAttribute("busType", "http://pmacs.example/schema")>  _
    Public Class busType
        Public current As Integer

        Public voltage As Integer

        Public name As String
    End Class

    <System.Xml.Serialization.SoapTypeAttribute("busListType", "http://pmacs.example/schema")>  _
    Public Class busListType
        Public tsecs As Integer

        Public tusecs As Integer

        Public data() As busType
    End Class

    ''' <summary>
    ''' Request body for setLoad, holding a subset of loadType's fields. Integer fields are value
    ''' types and are always serialized, so leaving current_limit unset sends 0 rather than omitting
    ''' it.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("loadUpdateType", "http://pmacs.example/schema")>  _
    Public Class loadUpdateType
        Public state As Integer

        Public current_limit As Integer

        Public name As String
    End Class

    <System.Xml.Serialization.SoapTypeAttribute("loadListType", "http://pmacs.example/schema")>  _
    Public Class loadListType
        Public tsecs As Integer

        Public tusecs As Integer

        Public data() As loadType
    End Class

End Namespace
