' Defines the request and reply shapes for a set of remote SMS-style operations: sending messages,
' asking a price, checking delivery and reading messages. Each operation has a pair of wrapper
' classes whose single Body field is the whole SOAP body, plus Body classes whose public fields
' are serialized as XML elements in their declared Order. A caller fills a Body, puts it in the
' matching Request wrapper and hands that to the service channel. Replies arrive as the matching
' Response wrapper, whose Body holds the result fields. No class shares state or logic with
' another; every member is a plain field or a constructor that copies arguments into fields.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


''' <summary>
''' IsWrapped false means no extra wrapper element is added around the body. The Body field's
''' element, named SendSimpleSMS in the service namespace, becomes the message body itself. Changing
''' that Name or namespace changes the XML the remote side must match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSimpleSMSRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSimpleSMS", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSimpleSMSRequestBody
    
    ''' <summary>
    ''' The parameterless constructor leaves Body as Nothing, so the caller must assign a
    ''' SendSimpleSMSRequestBody before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Body keeps a reference to the object passed in rather than a copy. Later edits to that
    ''' object are therefore visible through this request.
    ''' </summary>
    Public Sub New(ByVal Body As SendSimpleSMSRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' Each public field becomes an XML element named exactly as the field. Renaming a field, even only
''' changing its case, changes the element name the service sees.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SendSimpleSMSRequestBody
    
    ''' <summary>
    ''' With EmitDefaultValue false, a username left as Nothing is left out of the XML entirely
    ''' instead of being written as an empty or nil element. The same holds for the other String and
    ''' array fields marked this way.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public username As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' The brackets are needed because To is a Visual Basic keyword. Here the value is an
    ''' ArrayOfString, while SendSimpleSMS2RequestBody uses a plain String for the same element
    ''' name.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public [to] As ArrayOfString
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public from As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public text As String
    
    ''' <summary>
    ''' isflash has no EmitDefaultValue setting, so False is still written. For example, with text
    ''' Nothing and isflash False, the elements sent are username, password, to, from and isflash,
    ''' in Order 0, 1, 2, 3, 5, and text is skipped.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isflash As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each parameter has the same name as a field, so Me. is required to reach the field. After
    ''' Me. the keyword to needs no brackets.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal [to] As ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.to = [to]
        Me.from = from
        Me.text = text
        Me.isflash = isflash
    End Sub
End Class

''' <summary>
''' This is the reply wrapper for SendSimpleSMS. Its Body is read from the element named
''' SendSimpleSMSResponse, again without an extra wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSimpleSMSResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSimpleSMSResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSimpleSMSResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SendSimpleSMSResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SendSimpleSMSResponseBody
    
    ''' <summary>
    ''' If the reply has no SendSimpleSMSResult element, the field stays Nothing. Callers must check
    ''' for Nothing before reading it.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public SendSimpleSMSResult As ArrayOfString
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SendSimpleSMSResult As ArrayOfString)
        MyBase.New
        Me.SendSimpleSMSResult = SendSimpleSMSResult
    End Sub
End Class

''' <summary>
''' This wrapper follows the same unwrapped pattern as SendSimpleSMSRequest, but its body element is
''' named SendSimpleSMS2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSimpleSMS2Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSimpleSMS2", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSimpleSMS2RequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SendSimpleSMS2RequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SendSimpleSMS2RequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public username As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' Unlike the ArrayOfString to in SendSimpleSMSRequestBody, this to is a single String. A value
    ''' built for one operation cannot be assigned to the other without conversion.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public [to] As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public from As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public text As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isflash As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches SendSimpleSMSRequestBody's constructor, so switching a call
    ''' between the two operations only needs the to argument changed.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal [to] As String, ByVal from As String, ByVal text As String, ByVal isflash As Boolean)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.to = [to]
        Me.from = from
        Me.text = text
        Me.isflash = isflash
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSimpleSMS2Response
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSimpleSMS2Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSimpleSMS2ResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SendSimpleSMS2ResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SendSimpleSMS2ResponseBody
    
    ''' <summary>
    ''' The result here is a single String, where SendSimpleSMSResponseBody returns an
    ''' ArrayOfString. It is Nothing when the element is absent from the reply.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public SendSimpleSMS2Result As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SendSimpleSMS2Result As String)
        MyBase.New
        Me.SendSimpleSMS2Result = SendSimpleSMS2Result
    End Sub
End Class

''' <summary>
''' This is the request wrapper for the SendSms operation, whose body carries the most fields of any
''' request in this set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSmsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSms", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSmsRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SendSmsRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SendSmsRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public username As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public password As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public [to] As ArrayOfString
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public from As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public text As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public isflash As Boolean
    
    ''' <summary>
    ''' Fields with Order 0 through 5 repeat the layout of SendSimpleSMSRequestBody. udh, recId and
    ''' status are appended after them at Order 6 to 8, and each is omitted when left as Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
    Public udh As String
    
    ''' <summary>
    ''' recId and status also appear, with the same types and element names, in SendSmsResponseBody.
    ''' Values the service returns are read from the response body, because the request object
    ''' passed in is not updated.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
    Public recId As ArrayOfLong
    
    ''' <summary>
    ''' As a Byte array in a data contract, status is written as base64 text, not as one element per
    ''' byte.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
    Public status() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' All nine arguments are stored as given. The arrays and array-like objects are shared with
    ''' the caller, not copied, so changing them before the send changes what is sent.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal [to] As ArrayOfString, ByVal from As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByVal recId As ArrayOfLong, ByVal status() As Byte)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.to = [to]
        Me.from = from
        Me.text = text
        Me.isflash = isflash
        Me.udh = udh
        Me.recId = recId
        Me.status = status
    End Sub
End Class

''' <summary>
''' This is the reply wrapper for SendSms. Its body element is named SendSmsResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSmsResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSmsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSmsResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SendSmsResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SendSmsResponseBody
    
    ''' <summary>
    ''' SendSmsResult is an Integer with no EmitDefaultValue setting, so 0 is always written. On
    ''' reading, a missing element also leaves 0, so a reply that omits it cannot be told apart from
    ''' one that returns 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public SendSmsResult As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public recId As ArrayOfLong
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public status() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments follow the element order: result first, then recId and status.
    ''' </summary>
    Public Sub New(ByVal SendSmsResult As Integer, ByVal recId As ArrayOfLong, ByVal status() As Byte)
        MyBase.New
        Me.SendSmsResult = SendSmsResult
        Me.recId = recId
        Me.status = status
    End Sub
End Class

''' <summary>
''' This request wrapper sends the GetSmsPrice body element and gets back a GetSmsPriceResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSmsPriceRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSmsPrice", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetSmsPriceRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetSmsPriceRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetSmsPriceRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public username As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' irancellCount and mtnCount are Integers that are always written. With irancellCount 0 and
    ''' mtnCount 5, both elements are sent, the first carrying 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public irancellCount As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
    Public mtnCount As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
    Public from As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
    Public text As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor assigns fields in the same order as their Order values, 0 through 5.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal irancellCount As Integer, ByVal mtnCount As Integer, ByVal from As String, ByVal text As String)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.irancellCount = irancellCount
        Me.mtnCount = mtnCount
        Me.from = from
        Me.text = text
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSmsPriceResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSmsPriceResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetSmsPriceResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetSmsPriceResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetSmsPriceResponseBody
    
    ''' <summary>
    ''' GetSmsPriceResult is a Double that is always emitted. If the element is missing from a
    ''' reply, it reads as 0.0, the same value as an explicit zero price.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public GetSmsPriceResult As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSmsPriceResult As Double)
        MyBase.New
        Me.GetSmsPriceResult = GetSmsPriceResult
    End Sub
End Class

''' <summary>
''' This wrapper follows the same unwrapped pattern. Its body element is named GetCredit and its
''' Body type is GetCreditRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCreditRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCredit", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetCreditRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetCreditRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This is the reply wrapper for GetCredit. Its Body is read from the GetCreditResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCreditResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCreditResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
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
''' This wrapper sends the GetDelivery2 body element, whose only field is recId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDelivery2Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDelivery2", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetDelivery2RequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetDelivery2RequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDelivery2RequestBody
    
    ''' <summary>
    ''' recId is a String here, not the ArrayOfLong used by SendSmsRequestBody and
    ''' SendSmsResponseBody. Values taken from a SendSms reply must be turned into text before they
    ''' fit this field.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public recId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal recId As String)
        MyBase.New
        Me.recId = recId
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDelivery2Response
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDelivery2Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetDelivery2ResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetDelivery2ResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetDelivery2ResponseBody
    
    ''' <summary>
    ''' The Integer result is always present after reading. A missing element yields 0.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public GetDelivery2Result As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDelivery2Result As Integer)
        MyBase.New
        Me.GetDelivery2Result = GetDelivery2Result
    End Sub
End Class

''' <summary>
''' This wrapper sends the GetMultiDelivery body element. The request shape is the same as
''' GetMultiDelivery2, but the reply type differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMultiDeliveryRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMultiDelivery", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetMultiDeliveryRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetMultiDeliveryRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetMultiDeliveryRequestBody
    
    ''' <summary>
    ''' A single String recId is sent. Left as Nothing, it is omitted, and the request body then has
    ''' no child elements.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public recId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal recId As String)
        MyBase.New
        Me.recId = recId
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMultiDeliveryResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMultiDeliveryResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetMultiDeliveryResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetMultiDeliveryResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetMultiDeliveryResponseBody
    
    ''' <summary>
    ''' The result is a Byte array decoded from base64 text. It stays Nothing if the reply has no
    ''' such element.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetMultiDeliveryResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetMultiDeliveryResult() As Byte)
        MyBase.New
        Me.GetMultiDeliveryResult = GetMultiDeliveryResult
    End Sub
End Class

''' <summary>
''' This wrapper sends the GetMultiDelivery2 body element. Its request body has the same single
''' recId String as GetMultiDeliveryRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMultiDelivery2Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMultiDelivery2", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetMultiDelivery2RequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetMultiDelivery2RequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetMultiDelivery2RequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public recId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal recId As String)
        MyBase.New
        Me.recId = recId
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMultiDelivery2Response
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMultiDelivery2Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetMultiDelivery2ResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetMultiDelivery2ResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetMultiDelivery2ResponseBody
    
    ''' <summary>
    ''' This result is an ArrayOfString, where GetMultiDeliveryResponseBody returns a Byte array for
    ''' the same kind of request. Code switching between the two operations must also change how the
    ''' result is read.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public GetMultiDelivery2Result As ArrayOfString
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetMultiDelivery2Result As ArrayOfString)
        MyBase.New
        Me.GetMultiDelivery2Result = GetMultiDelivery2Result
    End Sub
End Class

''' <summary>
''' This wrapper sends the GetInboxCount body element, with Body typed as GetInboxCountRequestBody.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInboxCountRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInboxCount", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetInboxCountRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetInboxCountRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' This is the reply wrapper for GetInboxCount. Its Body is read from the GetInboxCountResponse
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInboxCountResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInboxCountResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As GetInboxCountResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As GetInboxCountResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

''' <summary>
''' The element name getMessages starts in lower case, and XML names are case-sensitive, so the Name
''' value must keep that exact spelling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class getMessagesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="getMessages", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As getMessagesRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As getMessagesRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class getMessagesRequestBody
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public username As String
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' location, index and count are Integers that are always written, so a 0 in any of them is
    ''' sent explicitly. from, between them at Order 3, is skipped when Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
    Public location As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
    Public from As String
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
    Public index As Integer
    
    <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
    Public count As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments follow element order: username, password, location, from, index, count. The
    ''' three Integers are not adjacent, so positional calls must keep from in fourth place.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal location As Integer, ByVal from As String, ByVal index As Integer, ByVal count As Integer)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.location = location
        Me.from = from
        Me.index = index
        Me.count = count
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class getMessagesResponse
    
    ''' <summary>
    ''' This is the reply wrapper for getMessages. The body element name getMessagesResponse keeps
    ''' the lower-case first letter.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="getMessagesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As getMessagesResponseBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As getMessagesResponseBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class getMessagesResponseBody
    
    ''' <summary>
    ''' The reply is read into an array of MessagesBL. It is Nothing when the element is absent, so
    ''' check it before looping over the array.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
    Public getMessagesResult() As MessagesBL
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal getMessagesResult() As MessagesBL)
        MyBase.New
        Me.getMessagesResult = getMessagesResult
    End Sub
End Class
