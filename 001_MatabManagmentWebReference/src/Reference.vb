' Client-side WCF proxy for a SOAP messaging service: the interface declares each remote operation
' and the SOAP action it is sent under, and the client class implements that interface on top of
' ClientBase. Most operations come in pairs: an interface implementation that passes a
' request/response message object straight to the shared channel from ClientBase, and a
' convenience overload that copies plain arguments into a new request Body, calls the first
' through an interface cast and returns one field of the response Body. GetDelivery is the
' exception and takes and returns plain values. A caller constructs the client with endpoint
' settings and then calls any operation; no other call order is required.
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName is the contract name an endpoint entry in application configuration must carry
''' for the constructors that take an endpointConfigurationName to find it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="WebReference.SendSoap")>  _
Public Interface SendSoap
    
    ''' <summary>
    ''' Action is the SOAP action value sent with the request, which the service uses to dispatch
    ''' it; ReplyAction "*" accepts a reply whatever action it carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSimpleSMS", ReplyAction:="*")>  _
    Function SendSimpleSMS(ByVal request As Matab_Managment.pezeshk.SendSimpleSMSRequest) As Matab_Managment.pezeshk.SendSimpleSMSResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSimpleSMS2", ReplyAction:="*")>  _
    Function SendSimpleSMS2(ByVal request As Matab_Managment.pezeshk.SendSimpleSMS2Request) As Matab_Managment.pezeshk.SendSimpleSMS2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSms", ReplyAction:="*")>  _
    Function SendSms(ByVal request As Matab_Managment.pezeshk.SendSmsRequest) As Matab_Managment.pezeshk.SendSmsResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSmsPrice", ReplyAction:="*")>  _
    Function GetSmsPrice(ByVal request As Matab_Managment.pezeshk.GetSmsPriceRequest) As Matab_Managment.pezeshk.GetSmsPriceResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCredit", ReplyAction:="*")>  _
    Function GetCredit(ByVal request As Matab_Managment.pezeshk.GetCreditRequest) As Matab_Managment.pezeshk.GetCreditResponse
    
    ''' <summary>
    ''' Unlike the other operations, this one uses plain parameters rather than a request/response
    ''' message pair, so the client implements it directly and has no separate convenience overload.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDelivery", ReplyAction:="*")>  _
    Function GetDelivery(ByVal recId As Long) As Integer
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDelivery2", ReplyAction:="*")>  _
    Function GetDelivery2(ByVal request As Matab_Managment.pezeshk.GetDelivery2Request) As Matab_Managment.pezeshk.GetDelivery2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMultiDelivery", ReplyAction:="*")>  _
    Function GetMultiDelivery(ByVal request As Matab_Managment.pezeshk.GetMultiDeliveryRequest) As Matab_Managment.pezeshk.GetMultiDeliveryResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetMultiDelivery2", ReplyAction:="*")>  _
    Function GetMultiDelivery2(ByVal request As Matab_Managment.pezeshk.GetMultiDelivery2Request) As Matab_Managment.pezeshk.GetMultiDelivery2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInboxCount", ReplyAction:="*")>  _
    Function GetInboxCount(ByVal request As Matab_Managment.pezeshk.GetInboxCountRequest) As Matab_Managment.pezeshk.GetInboxCountResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/getMessages", ReplyAction:="*")>  _
    Function getMessages(ByVal request As Matab_Managment.pezeshk.getMessagesRequest) As Matab_Managment.pezeshk.getMessagesResponse
End Interface

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
Public Class SendSoapClient
    Inherits System.ServiceModel.ClientBase(Of Matab_Managment.WebReference.SendSoap)
    Implements Matab_Managment.WebReference.SendSoap
    
    ''' <summary>
    ''' Endpoint address and binding both come from application configuration, located through the
    ''' contract's ConfigurationName.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a specific named endpoint entry from configuration, which is needed when several
    ''' entries exist for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Binding comes from the named configuration entry, while this address string replaces the
    ''' address stored there.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all, because the binding and address are both supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload from default IntelliSense so the
    ''' plain-argument overload is offered first; the request goes to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSimpleSMS(ByVal request As Matab_Managment.pezeshk.SendSimpleSMSRequest) As Matab_Managment.pezeshk.SendSimpleSMSResponse Implements Matab_Managment.WebReference.SendSoap.SendSimpleSMS
        Return MyBase.Channel.SendSimpleSMS(request)
    End Function
    
    ''' <summary>
    ''' Fills every Body field from the arguments, sends the request through the message-level
    ''' overload and returns only the result field of the response Body, so the other response data
    ''' is dropped.
    ''' </summary>
    Public Function SendSimpleSMS(ByVal username As String, ByVal password As String, ByVal [to] As Matab_Managment.ServiceReference1.ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As Matab_Managment.ServiceReference1.ArrayOfString
        Dim inValue As Matab_Managment.pezeshk.SendSimpleSMSRequest = New Matab_Managment.pezeshk.SendSimpleSMSRequest
        inValue.Body = New Matab_Managment.pezeshk.SendSimpleSMSRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.[to] = [to]
        inValue.Body.from = from
        inValue.Body.text = text
        inValue.Body.isflash = isflash
        ' The cast to SendSoap makes the call resolve to the interface implementation, which
        ' passes the message to the channel, instead of to this plain-argument overload.
        Dim retVal As Matab_Managment.pezeshk.SendSimpleSMSResponse = CType(Me,Matab_Managment.WebReference.SendSoap).SendSimpleSMS(inValue)
        Return retVal.Body.SendSimpleSMSResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSimpleSMS2(ByVal request As Matab_Managment.pezeshk.SendSimpleSMS2Request) As Matab_Managment.pezeshk.SendSimpleSMS2Response Implements Matab_Managment.WebReference.SendSoap.SendSimpleSMS2
        Return MyBase.Channel.SendSimpleSMS2(request)
    End Function
    
    ''' <summary>
    ''' Differs from SendSimpleSMS in that the recipient is a single String and the result is a
    ''' single String rather than ArrayOfString values.
    ''' </summary>
    Public Function SendSimpleSMS2(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean) As String
        Dim inValue As Matab_Managment.pezeshk.SendSimpleSMS2Request = New Matab_Managment.pezeshk.SendSimpleSMS2Request
        inValue.Body = New Matab_Managment.pezeshk.SendSimpleSMS2RequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.[to] = [to]
        inValue.Body.from = from
        inValue.Body.text = text
        inValue.Body.isflash = isflash
        Dim retVal As Matab_Managment.pezeshk.SendSimpleSMS2Response = CType(Me,Matab_Managment.WebReference.SendSoap).SendSimpleSMS2(inValue)
        Return retVal.Body.SendSimpleSMS2Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSms(ByVal request As Matab_Managment.pezeshk.SendSmsRequest) As Matab_Managment.pezeshk.SendSmsResponse Implements Matab_Managment.WebReference.SendSoap.SendSms
        Return MyBase.Channel.SendSms(request)
    End Function
    
    ''' <summary>
    ''' recId and status are ByRef. Their current values are copied into the request, and after the
    ''' call they are replaced with the values from the response, while the Integer return value is
    ''' the SendSmsResult field.
    ''' </summary>
    Public Function SendSms(ByVal username As String, ByVal password As String, ByVal [to] As Matab_Managment.ServiceReference1.ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByRef recId As Matab_Managment.ServiceReference1.ArrayOfLong, ByRef status() As Byte) As Integer
        Dim inValue As Matab_Managment.pezeshk.SendSmsRequest = New Matab_Managment.pezeshk.SendSmsRequest
        inValue.Body = New Matab_Managment.pezeshk.SendSmsRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.[to] = [to]
        inValue.Body.from = from
        inValue.Body.text = text
        inValue.Body.isflash = isflash
        inValue.Body.udh = udh
        inValue.Body.recId = recId
        inValue.Body.status = status
        Dim retVal As Matab_Managment.pezeshk.SendSmsResponse = CType(Me,Matab_Managment.WebReference.SendSoap).SendSms(inValue)
        ' These write-backs run only after the service call returns, so if the call throws, the
        ' caller's recId and status keep the values they had before.
        recId = retVal.Body.recId
        status = retVal.Body.status
        Return retVal.Body.SendSmsResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSmsPrice(ByVal request As Matab_Managment.pezeshk.GetSmsPriceRequest) As Matab_Managment.pezeshk.GetSmsPriceResponse Implements Matab_Managment.WebReference.SendSoap.GetSmsPrice
        Return MyBase.Channel.GetSmsPrice(request)
    End Function
    
    ''' <summary>
    ''' The two counts and the text are sent to the service, and the Double result is whatever the
    ''' service computes from them.
    ''' </summary>
    Public Function GetSmsPrice(ByVal username As String, ByVal password As String, ByVal irancellCount As Integer, ByVal mtnCount As Integer, ByVal from As String, ByVal text As String) As Double
        Dim inValue As Matab_Managment.pezeshk.GetSmsPriceRequest = New Matab_Managment.pezeshk.GetSmsPriceRequest
        inValue.Body = New Matab_Managment.pezeshk.GetSmsPriceRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.irancellCount = irancellCount
        inValue.Body.mtnCount = mtnCount
        inValue.Body.from = from
        inValue.Body.text = text
        Dim retVal As Matab_Managment.pezeshk.GetSmsPriceResponse = CType(Me,Matab_Managment.WebReference.SendSoap).GetSmsPrice(inValue)
        Return retVal.Body.GetSmsPriceResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCredit(ByVal request As Matab_Managment.pezeshk.GetCreditRequest) As Matab_Managment.pezeshk.GetCreditResponse Implements Matab_Managment.WebReference.SendSoap.GetCredit
        Return MyBase.Channel.GetCredit(request)
    End Function
    
    ''' <summary>
    ''' Returns only the Double GetCreditResult; the username and password are the only inputs.
    ''' </summary>
    Public Function GetCredit(ByVal username As String, ByVal password As String) As Double
        Dim inValue As Matab_Managment.pezeshk.GetCreditRequest = New Matab_Managment.pezeshk.GetCreditRequest
        inValue.Body = New Matab_Managment.ServiceReference1.GetCreditRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        Dim retVal As Matab_Managment.pezeshk.GetCreditResponse = CType(Me,Matab_Managment.WebReference.SendSoap).GetCredit(inValue)
        Return retVal.Body.GetCreditResult
    End Function
    
    ''' <summary>
    ''' The Long recId goes to the channel as is and the Integer answer comes back unchanged, with
    ''' no request or response object involved.
    ''' </summary>
    Public Function GetDelivery(ByVal recId As Long) As Integer Implements Matab_Managment.WebReference.SendSoap.GetDelivery
        Return MyBase.Channel.GetDelivery(recId)
    End Function
    
    ''' <summary>
    ''' This member implements the interface's GetDelivery2 under a different name, leaving the name
    ''' GetDelivery2 to the String overload below; code holding a SendSoap reference still reaches
    ''' it as GetDelivery2.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WebReference_SendSoap_GetDelivery2(ByVal request As Matab_Managment.pezeshk.GetDelivery2Request) As Matab_Managment.pezeshk.GetDelivery2Response Implements Matab_Managment.WebReference.SendSoap.GetDelivery2
        Return MyBase.Channel.GetDelivery2(request)
    End Function
    
    Public Function GetDelivery2(ByVal recId As String) As Integer
        Dim inValue As Matab_Managment.pezeshk.GetDelivery2Request = New Matab_Managment.pezeshk.GetDelivery2Request
        inValue.Body = New Matab_Managment.pezeshk.GetDelivery2RequestBody
        inValue.Body.recId = recId
        ' Because the implementing method has a different name, the interface cast is how this
        ' overload reaches it.
        Dim retVal As Matab_Managment.pezeshk.GetDelivery2Response = CType(Me,Matab_Managment.WebReference.SendSoap).GetDelivery2(inValue)
        Return retVal.Body.GetDelivery2Result
    End Function
    
    ''' <summary>
    ''' Uses the same renaming as WebReference_SendSoap_GetDelivery2, so GetMultiDelivery can be the
    ''' plain-argument overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WebReference_SendSoap_GetMultiDelivery(ByVal request As Matab_Managment.pezeshk.GetMultiDeliveryRequest) As Matab_Managment.pezeshk.GetMultiDeliveryResponse Implements Matab_Managment.WebReference.SendSoap.GetMultiDelivery
        Return MyBase.Channel.GetMultiDelivery(request)
    End Function
    
    ''' <summary>
    ''' Wraps a single recId string and returns the service's byte array as is; the code here does
    ''' not interpret the individual bytes.
    ''' </summary>
    Public Function GetMultiDelivery(ByVal recId As String) As Byte()
        Dim inValue As Matab_Managment.pezeshk.GetMultiDeliveryRequest = New Matab_Managment.pezeshk.GetMultiDeliveryRequest
        inValue.Body = New Matab_Managment.pezeshk.GetMultiDeliveryRequestBody
        inValue.Body.recId = recId
        Dim retVal As Matab_Managment.pezeshk.GetMultiDeliveryResponse = CType(Me,Matab_Managment.WebReference.SendSoap).GetMultiDelivery(inValue)
        Return retVal.Body.GetMultiDeliveryResult
    End Function
    
    ''' <summary>
    ''' Renamed in the same way so that GetMultiDelivery2 can be the String overload that returns
    ''' ArrayOfString.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function WebReference_SendSoap_GetMultiDelivery2(ByVal request As Matab_Managment.pezeshk.GetMultiDelivery2Request) As Matab_Managment.pezeshk.GetMultiDelivery2Response Implements Matab_Managment.WebReference.SendSoap.GetMultiDelivery2
        Return MyBase.Channel.GetMultiDelivery2(request)
    End Function
    
    ''' <summary>
    ''' Same request shape as GetMultiDelivery, but the result comes back as an ArrayOfString
    ''' instead of a byte array.
    ''' </summary>
    Public Function GetMultiDelivery2(ByVal recId As String) As Matab_Managment.ServiceReference1.ArrayOfString
        Dim inValue As Matab_Managment.pezeshk.GetMultiDelivery2Request = New Matab_Managment.pezeshk.GetMultiDelivery2Request
        inValue.Body = New Matab_Managment.pezeshk.GetMultiDelivery2RequestBody
        inValue.Body.recId = recId
        Dim retVal As Matab_Managment.pezeshk.GetMultiDelivery2Response = CType(Me,Matab_Managment.WebReference.SendSoap).GetMultiDelivery2(inValue)
        Return retVal.Body.GetMultiDelivery2Result
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetInboxCount(ByVal request As Matab_Managment.pezeshk.GetInboxCountRequest) As Matab_Managment.pezeshk.GetInboxCountResponse Implements Matab_Managment.WebReference.SendSoap.GetInboxCount
        Return MyBase.Channel.GetInboxCount(request)
    End Function
    
    ''' <summary>
    ''' isRead is sent to the service with the credentials, and the Integer count comes back as is.
    ''' </summary>
    Public Function GetInboxCount(ByVal username As String, ByVal password As String, ByVal isRead As Boolean) As Integer
        Dim inValue As Matab_Managment.pezeshk.GetInboxCountRequest = New Matab_Managment.pezeshk.GetInboxCountRequest
        inValue.Body = New Matab_Managment.ServiceReference1.GetInboxCountRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.isRead = isRead
        Dim retVal As Matab_Managment.pezeshk.GetInboxCountResponse = CType(Me,Matab_Managment.WebReference.SendSoap).GetInboxCount(inValue)
        Return retVal.Body.GetInboxCountResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function getMessages(ByVal request As Matab_Managment.pezeshk.getMessagesRequest) As Matab_Managment.pezeshk.getMessagesResponse Implements Matab_Managment.WebReference.SendSoap.getMessages
        Return MyBase.Channel.getMessages(request)
    End Function
    
    ''' <summary>
    ''' location, from, index and count are forwarded unchanged, so any filtering or paging over the
    ''' returned MessagesBL array is done by the service. The array is returned exactly as it
    ''' appears in the response Body.
    ''' </summary>
    Public Function getMessages(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer) As Matab_Managment.ServiceReference1.MessagesBL()
        Dim inValue As Matab_Managment.pezeshk.getMessagesRequest = New Matab_Managment.pezeshk.getMessagesRequest
        inValue.Body = New Matab_Managment.pezeshk.getMessagesRequestBody
        inValue.Body.username = username
        inValue.Body.password = password
        inValue.Body.location = location
        inValue.Body.from = from
        inValue.Body.index = index
        inValue.Body.count = count
        Dim retVal As Matab_Managment.pezeshk.getMessagesResponse = CType(Me,Matab_Managment.WebReference.SendSoap).getMessages(inValue)
        Return retVal.Body.getMessagesResult
    End Function
End Class
