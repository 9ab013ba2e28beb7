Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' Request message for GetCredit. Its only content is Body, so the whole SOAP body is the
    ''' GetCredit element built from GetCreditRequestBody. The flattened GetCredit overload in
    ''' SendSoapClient creates one of these per call, fills Body and sends it through the channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCreditRequest
        
        ''' <summary>
        ''' Order 0 is the first and only body member. The Name GetCredit is the element the service
        ''' expects for this operation. The field can be renamed freely, but changing Name or
        ''' Namespace stops the request from matching.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Name:="GetCredit", Order:=0)>  _
        Public Body As GetCreditRequestBody
        
        ''' <summary>
        ''' Body stays Nothing after this constructor, so a caller must assign Body before the
        ''' message is sent. SendSoapClient.GetCredit does this on the line right after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body object by reference. Later changes to that object's fields are
        ''' therefore seen in this request.
        ''' </summary>
        Public Sub New(ByVal Body As GetCreditRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Data contract holding the credentials for GetCredit. DataContractSerializer writes its
    ''' members in the sequence given by their Order values, not by the order the fields are
    ''' declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetCreditRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means a Nothing username is left out of the XML entirely rather
        ''' than sent as an empty element. The service then sees the field as missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        ''' <summary>
        ''' Order 1 places password after username. The Order values must follow the sequence the
        ''' service's schema defines, or the service may not read the fields.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' Both fields stay Nothing until set. The client assigns them one by one instead of using
        ''' the two-argument constructor below.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both credentials in one step. The result is the same as the field-by-field
        ''' assignment in SendSoapClient.GetCredit.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetCredit. The client reads only Body.GetCreditResult from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetCreditResponse
        
        ''' <summary>
        ''' GetCreditResponse must equal the body element name of the service's reply, or Body is
        ''' not filled from it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Name:="GetCreditResponse", Order:=0)>  _
        Public Body As GetCreditResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetCreditResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the GetCredit reply, with one Double member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetCreditResponseBody
        
        ''' <summary>
        ''' Double with no EmitDefaultValue setting, so it is always written when serialized. If a
        ''' reply leaves it out, the field keeps 0.0, the same as a real zero credit.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public GetCreditResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCreditResult As Double)
            MyBase.New
            Me.GetCreditResult = GetCreditResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetInboxCount. It follows the same pattern as GetCreditRequest, but its
    ''' body also carries the isRead flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetInboxCountRequest
        
        ''' <summary>
        ''' The element name GetInboxCount identifies this operation's body to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Name:="GetInboxCount", Order:=0)>  _
        Public Body As GetInboxCountRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing and must be set before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInboxCountRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body holding the credentials and the isRead filter, serialized in Order 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetInboxCountRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' There is no EmitDefaultValue setting, so isRead is always sent. False goes on the wire
        ''' explicitly, unlike a Nothing username or password, which is omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public isRead As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members at once. SendSoapClient.GetInboxCount assigns them one by one
        ''' instead, with the same result.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal isRead As Boolean)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.isRead = isRead
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: the Body member is itself the SOAP body element, so the
    ''' service's response element maps straight onto GetInboxCountResponseBody.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetInboxCountResponse
        
        ''' <summary>
        ''' Name and Namespace must equal the element name and namespace in the service's contract,
        ''' because these are what is matched on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInboxCountResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As Global.Matab_Managment.ServiceReference1.GetInboxCountResponseBody
        
        ''' <summary>
        ''' Body is Nothing here. A reply has to fill it before GetInboxCountResult can be read
        ''' through it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Matab_Managment.ServiceReference1.GetInboxCountResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    '''<summary>
    '''Used to wrap all operation result and/or output parameters for easier transport.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class GetInboxCountResponseBody
        
        ''' <summary>
        ''' If the service leaves out GetInboxCountResult, the field keeps its default of 0, so a
        ''' zero count cannot be told apart from an absent value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public GetInboxCountResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInboxCountResult As Integer)
            MyBase.New
            Me.GetInboxCountResult = GetInboxCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getMessages. Its body carries the credentials plus the location, sender
    ''' and paging values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getMessagesRequest
        
        ''' <summary>
        ''' XML names are case-sensitive, so the element name getMessages must keep the service's
        ''' lower-case spelling exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getMessages", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As Global.Matab_Managment.ServiceReference1.getMessagesRequestBody
        
        ''' <summary>
        ''' Leaves Body Nothing. The flattened getMessages overload assigns a new body right after
        ''' calling this.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Matab_Managment.ServiceReference1.getMessagesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Six members in Order 0 to 5. The three strings are omitted when Nothing, while the three
    ''' integers are always written, even when 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class getMessagesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' location is always sent, so 0 reaches the service as a real value, not as an absent one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public location As Integer
        
        ''' <summary>
        ''' from is bracketed because From is a Visual Basic keyword. The serialized element name is
        ''' still from. When the field is Nothing it is omitted, so no sender value reaches the
        ''' service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public [from] As String
        
        ''' <summary>
        ''' index and count are sent exactly as given. Nothing here checks their range, so a
        ''' negative or zero value goes to the service unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public index As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public count As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Inside the body, Me.from needs no brackets because of the Me qualifier. The parameter
        ''' name [from] still needs them.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal [from] As String, ByVal index As Integer, ByVal count As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.location = location
            Me.from = [from]
            Me.index = index
            Me.count = count
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for getMessages. Its body carries the array of MessagesBL that the flattened
    ''' client overload returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getMessagesResponse
        
        ''' <summary>
        ''' The name must be getMessagesResponse with the same lower-case start, matching the
        ''' service's operation name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getMessagesResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As Global.Matab_Managment.ServiceReference1.getMessagesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Matab_Managment.ServiceReference1.getMessagesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the getMessages reply. Its only member is the result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class getMessagesResponseBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing array is left out of the XML. An absent element
        ''' deserializes as Nothing rather than an empty array, so readers must check for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getMessagesResult() As Global.Matab_Managment.ServiceReference1.MessagesBL
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference itself. A Nothing argument stays Nothing rather than becoming
        ''' an empty array.
        ''' </summary>
        Public Sub New(ByVal getMessagesResult() As Global.Matab_Managment.ServiceReference1.MessagesBL)
            MyBase.New
            Me.getMessagesResult = getMessagesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ScheduleSms. Besides the usual send fields, it carries a send time and a
    ''' PeriodType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ScheduleSmsRequest
        
        ''' <summary>
        ''' Element name ScheduleSms and its namespace must match the service's operation, as with
        ''' every other message contract in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ScheduleSms", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As Global.Matab_Managment.ServiceReference1.ScheduleSmsRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing. SendSoapClient.ScheduleSms assigns it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Matab_Managment.ServiceReference1.ScheduleSmsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Eight members in Order 0 to 7. The five strings are dropped from the XML when Nothing.
    ''' isflash, scheduleDateTime and period are value types and are always written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScheduleSmsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' to is bracketed because To is a Visual Basic keyword. The element name on the wire stays
        ''' to.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public [to] As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public [from] As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public text As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public isflash As Boolean
        
        ''' <summary>
        ''' Always serialized. If it is never assigned, it holds the default Date value, and that
        ''' value is sent as the schedule time.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public scheduleDateTime As Date
        
        ''' <summary>
        ''' A value type with no EmitDefaultValue setting, so it is always written. An unset field
        ''' sends the enum's zero value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public period As ServiceReference1.PeriodType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all eight fields at once. The flattened client overload assigns them one by one
        ''' instead, with the same resulting body.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal [from] As String, ByVal text As String, ByVal isflash As Boolean, ByVal scheduleDateTime As Date, ByVal period As ServiceReference1.PeriodType)
            MyBase.New
            Me.username = username
            Me.password = password
            ' After Me., the member to needs no brackets. The parameter [to] does.
            Me.to = [to]
            Me.from = [from]
            Me.text = text
            Me.isflash = isflash
            Me.scheduleDateTime = scheduleDateTime
            Me.period = period
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ScheduleSms. The client reads only ScheduleSmsResult from its body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ScheduleSmsResponse
        
        ''' <summary>
        ''' ScheduleSmsResponse must equal the reply's body element name for Body to be filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ScheduleSmsResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As Global.Matab_Managment.ServiceReference1.ScheduleSmsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Matab_Managment.ServiceReference1.ScheduleSmsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class ScheduleSmsResponseBody
        
        ''' <summary>
        ''' As with the other Integer results, an omitted element leaves 0, which looks the same as
        ''' a real 0 code.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public ScheduleSmsResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ScheduleSmsResult As Integer)
            MyBase.New
            Me.ScheduleSmsResult = ScheduleSmsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Each operation appears twice. The Implements form exchanges whole message objects over the
    ''' channel. The flattened overload builds the request from plain arguments and unpacks the
    ''' result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendSoapClient
        Inherits System.ServiceModel.ClientBase(Of Global.Matab_Managment.ServiceReference1.SendSoap)
        Implements Global.Matab_Managment.ServiceReference1.SendSoap
        
        ''' <summary>
        ''' Takes the endpoint for SendSoap from the application configuration. It throws if no such
        ''' endpoint is configured or if more than one is.
        ''' </summary>
        Public Sub New()
            ' Only the channel factory is set up here. ClientBase opens the channel itself when
            ' Channel is first used, unless Open is called earlier.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name picks an endpoint element by its name attribute. This avoids the ambiguity when
        ''' several endpoints for SendSoap are configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The given address replaces the configured one, but the binding and behaviours still come
        ''' from the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the String form, except that an EndpointAddress can also carry identity and
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: both binding and address come from code, so no endpoint entry is
        ''' read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendSms(ByVal request As Global.Matab_Managment.ServiceReference1.SendSmsRequest) As Global.Matab_Managment.ServiceReference1.SendSmsResponse Implements Global.Matab_Managment.ServiceReference1.SendSoap.SendSms
            ' All calls share this client's channel. Once the channel faults it stays faulted and
            ' later calls throw, so a new client instance is then needed.
            Return MyBase.Channel.SendSms(request)
        End Function
        
        ''' <summary>
        ''' recId and status are ByRef: the caller's values are sent in the request and then
        ''' replaced by the arrays the service returns. The return value is SendSmsResult exactly as
        ''' the service sends it.
        ''' </summary>
        Public Function SendSms(ByVal username As String, ByVal password As String, ByVal [to] As Global.Matab_Managment.ServiceReference1.ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByRef recId As Global.Matab_Managment.ServiceReference1.ArrayOfLong, ByRef status() As Byte) As Integer
            ' A fresh request and body are built on every call. No request object is shared
            ' between calls.
            Dim inValue As Global.Matab_Managment.ServiceReference1.SendSmsRequest = New Global.Matab_Managment.ServiceReference1.SendSmsRequest()
            inValue.Body = New Global.Matab_Managment.ServiceReference1.SendSmsRequestBody()
            inValue.Body.username = username
            inValue.Body.password = password
            inValue.Body.to = [to]
            inValue.Body.from = from
            inValue.Body.text = text
            inValue.Body.isflash = isflash
            inValue.Body.udh = udh
            ' The caller's current recId and status travel in the request before they are
            ' overwritten below.
            inValue.Body.recId = recId
            inValue.Body.status = status
            ' Goes through the SendSoap interface member, which forwards to Channel. This overload
            ' only packs the arguments and unpacks the reply.
            Dim retVal As Global.Matab_Managment.ServiceReference1.SendSmsResponse = CType(Me,Global.Matab_Managment.ServiceReference1.SendSoap).SendSms(inValue)
            ' These assignments run only if the call returned. If it throws, both ByRef arguments
            ' keep their old values. Otherwise whatever the reply body holds, including Nothing,
            ' replaces them.
            recId = retVal.Body.recId
            status = retVal.Body.status
            Return retVal.Body.SendSmsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCredit(ByVal request As Global.Matab_Managment.ServiceReference1.GetCreditRequest) As Global.Matab_Managment.ServiceReference1.GetCreditResponse Implements Global.Matab_Managment.ServiceReference1.SendSoap.GetCredit
            ' Forwards the message unchanged. A SOAP fault from the service surfaces as an
            ' exception thrown from this call.
            Return MyBase.Channel.GetCredit(request)
        End Function
        
        ''' <summary>
        ''' Packs the credentials into a GetCreditRequest, sends it through the interface member
        ''' above and returns only the Double result field.
        ''' </summary>
        Public Function GetCredit(ByVal username As String, ByVal password As String) As Double
            Dim inValue As Global.Matab_Managment.ServiceReference1.GetCreditRequest = New Global.Matab_Managment.ServiceReference1.GetCreditRequest()
            inValue.Body = New Global.Matab_Managment.ServiceReference1.GetCreditRequestBody()
            inValue.Body.username = username
            inValue.Body.password = password
            ' The cast routes the call through the interface implementation, so the message-level
            ' member stays the single place that uses Channel.
            Dim retVal As Global.Matab_Managment.ServiceReference1.GetCreditResponse = CType(Me,Global.Matab_Managment.ServiceReference1.SendSoap).GetCredit(inValue)
            Return retVal.Body.GetCreditResult
        End Function
        
        ''' <summary>
        ''' The only operation without a message contract or credentials. The single Long is passed
        ''' to the channel unchanged.
        ''' </summary>
        Public Function GetDelivery(ByVal recId As Long) As Integer Implements Global.Matab_Managment.ServiceReference1.SendSoap.GetDelivery
            Return MyBase.Channel.GetDelivery(recId)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInboxCount(ByVal request As Global.Matab_Managment.ServiceReference1.GetInboxCountRequest) As Global.Matab_Managment.ServiceReference1.GetInboxCountResponse Implements Global.Matab_Managment.ServiceReference1.SendSoap.GetInboxCount
            ' Message-level form. It passes the request straight to the channel and returns the
            ' whole response object.
            Return MyBase.Channel.GetInboxCount(request)
        End Function
        
        ''' <summary>
        ''' Counts inbox messages for the account, with isRead passed through as the filter. The
        ''' Integer is returned exactly as the reply carries it.
        ''' </summary>
        Public Function GetInboxCount(ByVal username As String, ByVal password As String, ByVal isRead As Boolean) As Integer
            Dim inValue As Global.Matab_Managment.ServiceReference1.GetInboxCountRequest = New Global.Matab_Managment.ServiceReference1.GetInboxCountRequest()
            inValue.Body = New Global.Matab_Managment.ServiceReference1.GetInboxCountRequestBody()
            inValue.Body.username = username
            inValue.Body.password = password
            inValue.Body.isRead = isRead
            Dim retVal As Global.Matab_Managment.ServiceReference1.GetInboxCountResponse = CType(Me,Global.Matab_Managment.ServiceReference1.SendSoap).GetInboxCount(inValue)
            Return retVal.Body.GetInboxCountResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMessages(ByVal request As Global.Matab_Managment.ServiceReference1.getMessagesRequest) As Global.Matab_Managment.ServiceReference1.getMessagesResponse Implements Global.Matab_Managment.ServiceReference1.SendSoap.getMessages
            ' Passes the whole request message to the channel. Any Nothing in the result array
            ' comes through as received.
            Return MyBase.Channel.getMessages(request)
        End Function
        
        ''' <summary>
        ''' Returns Nothing, not an empty array, when the service omits getMessagesResult. None of
        ''' the arguments are checked here before being sent.
        ''' </summary>
        Public Function getMessages(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer) As Global.Matab_Managment.ServiceReference1.MessagesBL()
            ' Each argument is copied into the body field of the same name. A Nothing from is then
            ' left out of the request, as its data member is set up to do.
            Dim inValue As Global.Matab_Managment.ServiceReference1.getMessagesRequest = New Global.Matab_Managment.ServiceReference1.getMessagesRequest()
            inValue.Body = New Global.Matab_Managment.ServiceReference1.getMessagesRequestBody()
            inValue.Body.username = username
            inValue.Body.password = password
            inValue.Body.location = location
            inValue.Body.from = from
            inValue.Body.index = index
            inValue.Body.count = count
            Dim retVal As Global.Matab_Managment.ServiceReference1.getMessagesResponse = CType(Me,Global.Matab_Managment.ServiceReference1.SendSoap).getMessages(inValue)
            Return retVal.Body.getMessagesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ScheduleSms(ByVal request As Global.Matab_Managment.ServiceReference1.ScheduleSmsRequest) As Global.Matab_Managment.ServiceReference1.ScheduleSmsResponse Implements Global.Matab_Managment.ServiceReference1.SendSoap.ScheduleSms
            ' Message-level ScheduleSms. Like every member here, each call is its own request over
            ' this client's channel.
            Return MyBase.Channel.ScheduleSms(request)
        End Function
        
        ''' <summary>
        ''' Unlike SendSms, this takes a single recipient string and has no ByRef outputs. The
        ''' result is the service's integer code, returned unchanged.
        ''' </summary>
        Public Function ScheduleSms(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal scheduleDateTime As Date, ByVal period As Global.Matab_Managment.ServiceReference1.PeriodType) As Integer
            ' A new request and body are built per call. scheduleDateTime and period are copied in
            ' without any check.
            Dim inValue As Global.Matab_Managment.ServiceReference1.ScheduleSmsRequest = New Global.Matab_Managment.ServiceReference1.ScheduleSmsRequest()
            inValue.Body = New Global.Matab_Managment.ServiceReference1.ScheduleSmsRequestBody()
            inValue.Body.username = username
            inValue.Body.password = password
            inValue.Body.to = [to]
            inValue.Body.from = from
            inValue.Body.text = text
            inValue.Body.isflash = isflash
            ' The Date is serialized as given, and its Kind decides whether a time-zone offset is
            ' written. A local time and the same value with Unspecified Kind can therefore reach
            ' the service differently.
            inValue.Body.scheduleDateTime = scheduleDateTime
            ' The enum value goes into the body as given. This method does no mapping or
            ' validation of it.
            inValue.Body.period = period
            Dim retVal As Global.Matab_Managment.ServiceReference1.ScheduleSmsResponse = CType(Me,Global.Matab_Managment.ServiceReference1.SendSoap).ScheduleSms(inValue)
            ' Returns the service's Integer code unchanged. 0 also results when the reply omits
            ' the element.
            Return retVal.Body.ScheduleSmsResult
        End Function
    End Class
    
End Namespace
