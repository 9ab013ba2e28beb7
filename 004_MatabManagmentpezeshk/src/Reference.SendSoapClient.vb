' Exposes a SOAP messaging service to the rest of the program through a contract interface and a
' client class built on WCF's ClientBase. Each service operation appears twice on the client. One
' overload passes a request message object straight to the WCF channel. The other takes plain
' arguments, copies them into a new request Body, sends it through the interface-typed path, and
' unwraps one result field from the response Body. GetDelivery is the one operation with no
' message wrapper; it sends a Long and gets an Integer back directly.
Imports System.ServiceModel


''' <summary>
''' ConfigurationName is the contract name that WCF looks up in the client endpoint configuration,
''' so changing it means changing the config entries as well. ReplyAction "*" on each operation lets
''' the reply carry any action value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="pezeshk.SendSoap")>  _
Public Interface SendSoap
    
    ''' <summary>
    ''' Action sets the SOAPAction value for each outgoing call, and the service uses it to route
    ''' the request. It must stay in step with the service's definition for the call to reach the
    ''' right operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSimpleSMS", ReplyAction:="*")>  _
    Function SendSimpleSMS(ByVal request As pezeshk.SendSimpleSMSRequest) As pezeshk.SendSimpleSMSResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSimpleSMS2", ReplyAction:="*")>  _
    Function SendSimpleSMS2(ByVal request As pezeshk.SendSimpleSMS2Request) As pezeshk.SendSimpleSMS2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSms", ReplyAction:="*")>  _
    Function SendSms(ByVal request As pezeshk.SendSmsRequest) As pezeshk.SendSmsResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSmsPrice", ReplyAction:="*")>  _
    Function GetSmsPrice(ByVal request As pezeshk.GetSmsPriceRequest) As pezeshk.GetSmsPriceResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCredit", ReplyAction:="*")>  _
    Function GetCredit(ByVal request As pezeshk.GetCreditRequest) As pezeshk.GetCreditResponse
    
    ''' <summary>
    ''' Unlike its neighbours, this operation uses bare parameters instead of request and response
    ''' message types. It takes a numeric Long recId, whereas GetDelivery2 and the multi-delivery
    ''' operations take recId as a String.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDelivery", ReplyAction:="*")>  _
    Function GetDelivery(ByVal recId As Long) As Integer
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDelivery2", ReplyAction:="*")>  _
    Function GetDelivery2(ByVal request As pezeshk.GetDelivery2Request) As pezeshk.GetDelivery2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMultiDelivery", ReplyAction:="*")>  _
    Function GetMultiDelivery(ByVal request As pezeshk.GetMultiDeliveryRequest) As pezeshk.GetMultiDeliveryResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMultiDelivery2", ReplyAction:="*")>  _
    Function GetMultiDelivery2(ByVal request As pezeshk.GetMultiDelivery2Request) As pezeshk.GetMultiDelivery2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInboxCount", ReplyAction:="*")>  _
    Function GetInboxCount(ByVal request As pezeshk.GetInboxCountRequest) As pezeshk.GetInboxCountResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/getMessages", ReplyAction:="*")>  _
    Function getMessages(ByVal request As pezeshk.getMessagesRequest) As pezeshk.getMessagesResponse
End Interface

''' <summary>
''' DebuggerStepThrough makes the debugger step over these pass-through methods. A single instance
''' holds one WCF channel, which ClientBase creates on first use of Channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SendSoapClient
    Inherits System.ServiceModel.ClientBase(Of Matab_Managment.pezeshk.SendSoap)
    Implements pezeshk.SendSoap
    
    ''' <summary>
    ''' With no arguments, ClientBase reads the endpoint for this contract from configuration. If
    ''' the configuration has none, or more than one, construction throws.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, so one contract can have several
    ''' configured endpoints.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and settings from the named configuration endpoint but replaces its
    ''' address with the given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string-address overload, but the caller supplies an EndpointAddress, which can
    ''' also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client without reading configuration, so the binding and address together fully
    ''' define the connection.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload from default IntelliSense lists,
    ''' which steers callers toward the plain-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSimpleSMS(ByVal request As pezeshk.SendSimpleSMSRequest) As pezeshk.SendSimpleSMSResponse Implements pezeshk.SendSoap.SendSimpleSMS
        Return MyBase.Channel.SendSimpleSMS(request)
    End Function
    
    ''' <summary>
    ''' The recipients travel as a single ArrayOfString, and the reply is another ArrayOfString. The
    ''' method reads nothing from the response except the SendSimpleSMSResult field.
    ''' </summary>
    Public Function SendSimpleSMS(ByVal username As String, ByVal password As String, ByVal [to] As ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As ArrayOfString
        Dim inValue As pezeshk.SendSimpleSMSRequest = New pezeshk.SendSimpleSMSRequest
        inValue.Body = New pezeshk.SendSimpleSMSRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.[to] = [to]
        inValue.Body.from = from
        inValue.Body.text = text
        inValue.Body.isflash = isflash
        ' Casting Me to the interface sends the call through the message-level implementation and
        ' then the channel. It does not reach the plain-argument overload, whose signature
        ' differs.
        Dim retVal As pezeshk.SendSimpleSMSResponse = CType(Me,pezeshk.SendSoap).SendSimpleSMS(inValue)
        ' If the service's response has no Body, this line throws NullReferenceException. The same
        ' holds for every wrapper below.
        Return retVal.Body.SendSimpleSMSResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSimpleSMS2(ByVal request As pezeshk.SendSimpleSMS2Request) As pezeshk.SendSimpleSMS2Response Implements pezeshk.SendSoap.SendSimpleSMS2
        Return MyBase.Channel.SendSimpleSMS2(request)
    End Function
    
    ''' <summary>
    ''' Differs from SendSimpleSMS only in using a single String for [to] and a single String
    ''' result. The fields and the call path are otherwise the same.
    ''' </summary>
    Public Function SendSimpleSMS2(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As String
        Dim inValue As pezeshk.SendSimpleSMS2Request = New pezeshk.SendSimpleSMS2Request
        inValue.Body = New pezeshk.SendSimpleSMS2RequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.[to] = [to]
        inValue.Body.from = from
        inValue.Body.text = text
        inValue.Body.isflash = isflash
        Dim retVal As pezeshk.SendSimpleSMS2Response = CType(Me,pezeshk.SendSoap).SendSimpleSMS2(inValue)
        Return retVal.Body.SendSimpleSMS2Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSms(ByVal request As pezeshk.SendSmsRequest) As pezeshk.SendSmsResponse Implements pezeshk.SendSoap.SendSms
        Return MyBase.Channel.SendSms(request)
    End Function
    
    ''' <summary>
    ''' recId and status flow both ways. Their current values go into the request, and after the
    ''' call both ByRef arguments are overwritten from the response. For example, a caller passing
    ''' Nothing for recId gets back whatever recId the response Body holds, even if that is Nothing.
    ''' The Integer return comes separately from SendSmsResult.
    ''' </summary>
    Public Function SendSms(ByVal username As String, ByVal password As String, ByVal [to] As ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByRef recId As ArrayOfLong, ByRef status() As Byte) As Integer
        Dim inValue As pezeshk.SendSmsRequest = New pezeshk.SendSmsRequest
        inValue.Body = New pezeshk.SendSmsRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.[to] = [to]
        inValue.Body.from = from
        inValue.Body.text = text
        inValue.Body.isflash = isflash
        inValue.Body.udh = udh
        inValue.Body.recId = recId
        inValue.Body.status = status
        Dim retVal As pezeshk.SendSmsResponse = CType(Me,pezeshk.SendSoap).SendSms(inValue)
        ' These writes happen only after a successful call. If the call throws, the caller's recId
        ' and status keep their original values.
        recId = retVal.Body.recId
        status = retVal.Body.status
        Return retVal.Body.SendSmsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSmsPrice(ByVal request As pezeshk.GetSmsPriceRequest) As pezeshk.GetSmsPriceResponse Implements pezeshk.SendSoap.GetSmsPrice
        Return MyBase.Channel.GetSmsPrice(request)
    End Function
    
    ''' <summary>
    ''' The two counts are copied into the request unchanged, with no range check, and the reply
    ''' comes back as a Double from GetSmsPriceResult.
    ''' </summary>
    Public Function GetSmsPrice(ByVal username As String, ByVal password As String, ByVal irancellCount As Integer, ByVal mtnCount As Integer, ByVal from As String, ByVal text As String) As Double
        Dim inValue As pezeshk.GetSmsPriceRequest = New pezeshk.GetSmsPriceRequest
        inValue.Body = New pezeshk.GetSmsPriceRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.irancellCount = irancellCount
        inValue.Body.mtnCount = mtnCount
        inValue.Body.from = from
        inValue.Body.text = text
        Dim retVal As pezeshk.GetSmsPriceResponse = CType(Me,pezeshk.SendSoap).GetSmsPrice(inValue)
        Return retVal.Body.GetSmsPriceResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCredit(ByVal request As pezeshk.GetCreditRequest) As pezeshk.GetCreditResponse Implements pezeshk.SendSoap.GetCredit
        Return MyBase.Channel.GetCredit(request)
    End Function
    
    ''' <summary>
    ''' Sends only the credentials and returns the Double from GetCreditResult.
    ''' </summary>
    Public Function GetCredit(ByVal username As String, ByVal password As String) As Double
        Dim inValue As pezeshk.GetCreditRequest = New pezeshk.GetCreditRequest
        inValue.Body = New GetCreditRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        Dim retVal As pezeshk.GetCreditResponse = CType(Me,pezeshk.SendSoap).GetCredit(inValue)
        Return retVal.Body.GetCreditResult
    End Function
    
    ''' <summary>
    ''' Calls the channel directly with no wrapper, because the contract itself uses a plain Long
    ''' and Integer here.
    ''' </summary>
    Public Function GetDelivery(ByVal recId As Long) As Integer Implements pezeshk.SendSoap.GetDelivery
        Return MyBase.Channel.GetDelivery(recId)
    End Function
    
    ''' <summary>
    ''' The interface member is implemented under this prefixed name, not GetDelivery2. Only the
    ''' cast to SendSoap inside the String overload below reaches it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function pezeshk_SendSoap_GetDelivery2(ByVal request As pezeshk.GetDelivery2Request) As pezeshk.GetDelivery2Response Implements pezeshk.SendSoap.GetDelivery2
        Return MyBase.Channel.GetDelivery2(request)
    End Function
    
    ''' <summary>
    ''' recId is a String here, unlike the Long in GetDelivery. The Integer result comes from
    ''' GetDelivery2Result.
    ''' </summary>
    Public Function GetDelivery2(ByVal recId As String) As Integer
        Dim inValue As pezeshk.GetDelivery2Request = New pezeshk.GetDelivery2Request
        inValue.Body = New pezeshk.GetDelivery2RequestBody
        inValue.Body.recId = recId
        Dim retVal As pezeshk.GetDelivery2Response = CType(Me,pezeshk.SendSoap).GetDelivery2(inValue)
        Return retVal.Body.GetDelivery2Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function pezeshk_SendSoap_GetMultiDelivery(ByVal request As pezeshk.GetMultiDeliveryRequest) As pezeshk.GetMultiDeliveryResponse Implements pezeshk.SendSoap.GetMultiDelivery
        Return MyBase.Channel.GetMultiDelivery(request)
    End Function
    
    ''' <summary>
    ''' Returns the raw Byte array from GetMultiDeliveryResult without interpreting it. That array
    ''' may be Nothing if the response carries none.
    ''' </summary>
    Public Function GetMultiDelivery(ByVal recId As String) As Byte()
        Dim inValue As pezeshk.GetMultiDeliveryRequest = New pezeshk.GetMultiDeliveryRequest
        inValue.Body = New pezeshk.GetMultiDeliveryRequestBody
        inValue.Body.recId = recId
        Dim retVal As pezeshk.GetMultiDeliveryResponse = CType(Me,pezeshk.SendSoap).GetMultiDelivery(inValue)
        Return retVal.Body.GetMultiDeliveryResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function pezeshk_SendSoap_GetMultiDelivery2(ByVal request As pezeshk.GetMultiDelivery2Request) As pezeshk.GetMultiDelivery2Response Implements pezeshk.SendSoap.GetMultiDelivery2
        Return MyBase.Channel.GetMultiDelivery2(request)
    End Function
    
    ''' <summary>
    ''' Uses the same String recId input as GetMultiDelivery but returns an ArrayOfString instead of
    ''' bytes, routing through the prefixed implementation above.
    ''' </summary>
    Public Function GetMultiDelivery2(ByVal recId As String) As ArrayOfString
        Dim inValue As pezeshk.GetMultiDelivery2Request = New pezeshk.GetMultiDelivery2Request
        inValue.Body = New pezeshk.GetMultiDelivery2RequestBody
        inValue.Body.recId = recId
        Dim retVal As pezeshk.GetMultiDelivery2Response = CType(Me,pezeshk.SendSoap).GetMultiDelivery2(inValue)
        Return retVal.Body.GetMultiDelivery2Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetInboxCount(ByVal request As pezeshk.GetInboxCountRequest) As pezeshk.GetInboxCountResponse Implements pezeshk.SendSoap.GetInboxCount
        Return MyBase.Channel.GetInboxCount(request)
    End Function
    
    ''' <summary>
    ''' isRead is passed through as given, and the count comes back from GetInboxCountResult.
    ''' </summary>
    Public Function GetInboxCount(ByVal username As String, ByVal password As String, ByVal isRead As Boolean) As Integer
        Dim inValue As pezeshk.GetInboxCountRequest = New pezeshk.GetInboxCountRequest
        inValue.Body = New GetInboxCountRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.isRead = isRead
        Dim retVal As pezeshk.GetInboxCountResponse = CType(Me,pezeshk.SendSoap).GetInboxCount(inValue)
        Return retVal.Body.GetInboxCountResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getMessages(ByVal request As pezeshk.getMessagesRequest) As pezeshk.getMessagesResponse Implements pezeshk.SendSoap.getMessages
        Return MyBase.Channel.getMessages(request)
    End Function
    
    ''' <summary>
    ''' location, from, index and count are copied into the request without validation, so any
    ''' paging or filtering is left to the service. The result is the MessagesBL array from
    ''' getMessagesResult, passed back as received.
    ''' </summary>
    Public Function getMessages(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer) As MessagesBL()
        Dim inValue As pezeshk.getMessagesRequest = New pezeshk.getMessagesRequest
        inValue.Body = New pezeshk.getMessagesRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.location = location
        inValue.Body.from = from
        inValue.Body.index = index
        inValue.Body.count = count
        Dim retVal As pezeshk.getMessagesResponse = CType(Me,pezeshk.SendSoap).getMessages(inValue)
        Return retVal.Body.getMessagesResult
    End Function
End Class
