' Declares the contract a WCF client uses to call an SMS SOAP service: an enum of schedule periods
' serialized as a data contract, and an interface whose operations are matched to the service by
' their SOAP action URIs. Most operations wrap their arguments in request and response message
' types, while one passes a plain Long and gets back an Integer. Calls go through a proxy or
' channel built on this interface, found in configuration by the name in its contract attribute.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace ServiceReference1
    
    ''' <summary>
    ''' EnumMember without a Value serializes each member by its name, so renaming a member changes
    ''' what goes on the wire even though the numbers 0 to 5 stay fixed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="PeriodType", [Namespace]:="http://tempuri.org/")>  _
    Public Enum PeriodType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Once = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Daily = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Weekly = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Monthly = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Yearly = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Custom = 5
    End Enum
End Namespace

Namespace ServiceReference1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.SendSoap")>  _
    Public Interface SendSoap
        
        ''' <summary>
        ''' A ReplyAction of asterisk accepts a reply carrying any action, so only the request
        ''' action must match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendSms", ReplyAction:="*")>  _
        Function SendSms(ByVal request As Matab_Managment.ServiceReference1.SendSmsRequest) As Matab_Managment.ServiceReference1.SendSmsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCredit", ReplyAction:="*")>  _
        Function GetCredit(ByVal request As Matab_Managment.ServiceReference1.GetCreditRequest) As Matab_Managment.ServiceReference1.GetCreditResponse
        
        ''' <summary>
        ''' Unlike the other operations, this one takes and returns plain values rather than wrapper
        ''' message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDelivery", ReplyAction:="*")>  _
        Function GetDelivery(ByVal recId As Long) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInboxCount", ReplyAction:="*")>  _
        Function GetInboxCount(ByVal request As Matab_Managment.ServiceReference1.GetInboxCountRequest) As Matab_Managment.ServiceReference1.GetInboxCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/getMessages", ReplyAction:="*")>  _
        Function getMessages(ByVal request As Matab_Managment.ServiceReference1.getMessagesRequest) As Matab_Managment.ServiceReference1.getMessagesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ScheduleSms", ReplyAction:="*")>  _
        Function ScheduleSms(ByVal request As Matab_Managment.ServiceReference1.ScheduleSmsRequest) As Matab_Managment.ServiceReference1.ScheduleSmsResponse
    End Interface
    
End Namespace
