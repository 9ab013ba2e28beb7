Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SendSimpleSMSRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendSimpleSMS", [Namespace]:="http://tempuri.org/", Order:=0)>  _
    Public Body As SendSimpleSMSRequestBody
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Body As SendSimpleSMSRequestBody)
        MyBase.New
        Me.Body = Body
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GetMultiDeliveryResponseBody
    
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
