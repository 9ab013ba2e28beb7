Imports System.Runtime.Serialization

Namespace ServiceReference1
    
    ''' <summary>
    ''' Behaves as an ordinary List(Of String), with order kept. On the wire the list becomes an
    ''' ArrayOfString element, and each item is written as its own "string" child in list order. An
    ''' empty list still produces the outer element, while Nothing leaves it out wherever
    ''' EmitDefaultValue is False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfString", [Namespace]:="http://tempuri.org/", ItemName:="string"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfString
        Inherits System.Collections.Generic.List(Of String)
    End Class
    
    ''' <summary>
    ''' Behaves the same way as ArrayOfString but holds Long items, each written as a "long"
    ''' element. Both SMS bodies use this type for recId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfLong", [Namespace]:="http://tempuri.org/", ItemName:="long"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfLong
        Inherits System.Collections.Generic.List(Of Long)
    End Class
    
    ''' <summary>
    ''' Declared under the contract name MessagesBL. BaseBL lists it as a known type, so the
    ''' serializer accepts it where a BaseBL is expected. Its inherited BaseBL members are
    ''' serialized ahead of the fields declared here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MessagesBL", [Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute()>  _
    Public Class MessagesBL
        Inherits ServiceReference1.BaseBL
        
        ''' <summary>
        ''' Backing fields. Only the property setters write to them, and that is what lets each
        ''' setter compare the old and new values before it raises PropertyChanged.
        ''' </summary>
        Private MsgIDField As Long
        
        Private UserIDField As Integer
        
        Private LinkIDField As Integer
        
        Private NumberIDField As Integer
        
        Private TariffField As Double
        
        Private MsgTypeField As Byte
        
        ''' <summary>
        ''' OptionalField concerns only the Serializable (binary) formatting path: a stream that
        ''' lacks this field still deserializes and leaves it Nothing. Only the four string fields
        ''' carry the attribute, so a stream that lacks any of the others fails.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BodyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UdhField As String
        
        Private SendDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SenderField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverField As String
        
        Private FirstLocationField As Integer
        
        Private CurrentLocationField As Integer
        
        Private PartsField As Integer
        
        Private IsFlashField As Boolean
        
        Private IsReadField As Boolean
        
        Private IsUnicodeField As Boolean
        
        Private CreditField As Double
        
        Private ModuleField As Integer
        
        Private RecCountField As Integer
        
        Private RecFailedField As Integer
        
        Private RecSuccessField As Integer
        
        Private IsMoneyBackField As Boolean
        
        ''' <summary>
        ''' MsgID and UserID have no Order, so they are written before LinkID (Order 2), sorted
        ''' alphabetically with MsgID first. Because of IsRequired, deserialization fails when
        ''' either element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MsgID() As Long
            Get
                Return Me.MsgIDField
            End Get
            Set
                ' The setter raises PropertyChanged only when the value actually changes.
                ' Assigning 5 twice raises the event once, and assigning the same value again
                ' costs nothing beyond the comparison.
                If (Me.MsgIDField.Equals(value) <> true) Then
                    Me.MsgIDField = value
                    Me.RaisePropertyChanged("MsgID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UserID() As Integer
            Get
                Return Me.UserIDField
            End Get
            Set
                If (Me.UserIDField.Equals(value) <> true) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The Order numbers run from 2 to 22 with no 1. Only their relative size decides where
        ''' each element sits on the wire, so changing a number can reorder the XML and break
        ''' compatibility with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property LinkID() As Integer
            Get
                Return Me.LinkIDField
            End Get
            Set
                If (Me.LinkIDField.Equals(value) <> true) Then
                    Me.LinkIDField = value
                    Me.RaisePropertyChanged("LinkID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property NumberID() As Integer
            Get
                Return Me.NumberIDField
            End Get
            Set
                If (Me.NumberIDField.Equals(value) <> true) Then
                    Me.NumberIDField = value
                    Me.RaisePropertyChanged("NumberID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property Tariff() As Double
            Get
                Return Me.TariffField
            End Get
            Set
                ' Double.Equals treats NaN as equal to NaN. Setting Tariff to NaN twice therefore
                ' raises PropertyChanged only the first time, even though NaN = NaN would be
                ' False.
                If (Me.TariffField.Equals(value) <> true) Then
                    Me.TariffField = value
                    Me.RaisePropertyChanged("Tariff")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property MsgType() As Byte
            Get
                Return Me.MsgTypeField
            End Get
            Set
                If (Me.MsgTypeField.Equals(value) <> true) Then
                    Me.MsgTypeField = value
                    Me.RaisePropertyChanged("MsgType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because EmitDefaultValue is False, a Nothing Body is left out of the XML entirely. Since
        ''' the member is not required, an incoming message without it deserializes with Body as
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property Body() As String
            Get
                Return Me.BodyField
            End Get
            Set
                ' Strings are compared by reference, not by text. A new string instance with the
                ' same characters, such as one built by concatenation, still counts as a change
                ' and raises the event. Setting Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.BodyField, value) <> true) Then
                    Me.BodyField = value
                    Me.RaisePropertyChanged("Body")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property Udh() As String
            Get
                Return Me.UdhField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UdhField, value) <> true) Then
                    Me.UdhField = value
                    Me.RaisePropertyChanged("Udh")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Being required, SendDate is always written. If it was never set it goes out as
        ''' Date.MinValue, because a Date cannot be Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property SendDate() As Date
            Get
                Return Me.SendDateField
            End Get
            Set
                ' Date.Equals compares ticks only, so changing just the Kind (local versus UTC) of
                ' an otherwise equal value does not raise PropertyChanged.
                If (Me.SendDateField.Equals(value) <> true) Then
                    Me.SendDateField = value
                    Me.RaisePropertyChanged("SendDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property Sender() As String
            Get
                Return Me.SenderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SenderField, value) <> true) Then
                    Me.SenderField = value
                    Me.RaisePropertyChanged("Sender")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property Receiver() As String
            Get
                Return Me.ReceiverField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReceiverField, value) <> true) Then
                    Me.ReceiverField = value
                    Me.RaisePropertyChanged("Receiver")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FirstLocation and CurrentLocation follow the same pattern as the other required value
        ''' members: always written, with change notification only on a differing value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property FirstLocation() As Integer
            Get
                Return Me.FirstLocationField
            End Get
            Set
                If (Me.FirstLocationField.Equals(value) <> true) Then
                    Me.FirstLocationField = value
                    Me.RaisePropertyChanged("FirstLocation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property CurrentLocation() As Integer
            Get
                Return Me.CurrentLocationField
            End Get
            Set
                If (Me.CurrentLocationField.Equals(value) <> true) Then
                    Me.CurrentLocationField = value
                    Me.RaisePropertyChanged("CurrentLocation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property Parts() As Integer
            Get
                Return Me.PartsField
            End Get
            Set
                If (Me.PartsField.Equals(value) <> true) Then
                    Me.PartsField = value
                    Me.RaisePropertyChanged("Parts")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property IsFlash() As Boolean
            Get
                Return Me.IsFlashField
            End Get
            Set
                If (Me.IsFlashField.Equals(value) <> true) Then
                    Me.IsFlashField = value
                    Me.RaisePropertyChanged("IsFlash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property IsRead() As Boolean
            Get
                Return Me.IsReadField
            End Get
            Set
                If (Me.IsReadField.Equals(value) <> true) Then
                    Me.IsReadField = value
                    Me.RaisePropertyChanged("IsRead")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property IsUnicode() As Boolean
            Get
                Return Me.IsUnicodeField
            End Get
            Set
                If (Me.IsUnicodeField.Equals(value) <> true) Then
                    Me.IsUnicodeField = value
                    Me.RaisePropertyChanged("IsUnicode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property Credit() As Double
            Get
                Return Me.CreditField
            End Get
            Set
                If (Me.CreditField.Equals(value) <> true) Then
                    Me.CreditField = value
                    Me.RaisePropertyChanged("Credit")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets are needed because Module is a Visual Basic keyword. The event still
        ''' reports the plain name "Module", which matches the data member name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property [Module]() As Integer
            Get
                Return Me.ModuleField
            End Get
            Set
                If (Me.ModuleField.Equals(value) <> true) Then
                    Me.ModuleField = value
                    Me.RaisePropertyChanged("Module")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RecCount, RecFailed and RecSuccess are three independent integers. Nothing here ties
        ''' them to each other, so any relation between them depends on the code that sets them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property RecCount() As Integer
            Get
                Return Me.RecCountField
            End Get
            Set
                If (Me.RecCountField.Equals(value) <> true) Then
                    Me.RecCountField = value
                    Me.RaisePropertyChanged("RecCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=20)>  _
        Public Property RecFailed() As Integer
            Get
                Return Me.RecFailedField
            End Get
            Set
                If (Me.RecFailedField.Equals(value) <> true) Then
                    Me.RecFailedField = value
                    Me.RaisePropertyChanged("RecFailed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property RecSuccess() As Integer
            Get
                Return Me.RecSuccessField
            End Get
            Set
                If (Me.RecSuccessField.Equals(value) <> true) Then
                    Me.RecSuccessField = value
                    Me.RaisePropertyChanged("RecSuccess")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property IsMoneyBack() As Boolean
            Get
                Return Me.IsMoneyBackField
            End Get
            Set
                If (Me.IsMoneyBackField.Equals(value) <> true) Then
                    Me.IsMoneyBackField = value
                    Me.RaisePropertyChanged("IsMoneyBack")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base of the message contract type. The KnownType attribute lets a MessagesBL stand wherever
    ''' a BaseBL is declared. Through IExtensibleDataObject, elements the serializer does not
    ''' recognise are kept in ExtensionData and written back out when the same object is serialized
    ''' again.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BaseBL", [Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(ServiceReference1.MessagesBL))>  _
    Public Class BaseBL
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of binary (Serializable) formatting. The data
        ''' contract serializer reaches it through the interface property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Browsable(False) hides the member from property grids. The serializer reads and writes
        ''' it through the interface.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the MessagesBL setters whenever a stored value changes, for example to refresh
        ''' bound controls.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. Setters
        ''' call this after the field is assigned, so handlers that read the property see the new
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped set to False, there is no extra wrapper element. The Body member itself is
    ''' written as the SendSms element in the tempuri namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SendSmsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Name:="SendSms", Order:=0)>  _
        Public Body As SendSmsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference as is. The body and the lists it points to are shared
        ''' with the caller rather than copied.
        ''' </summary>
        Public Sub New(ByVal Body As SendSmsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields are serialized in Order 0 to 8. Every member except isflash has EmitDefaultValue
    ''' False, so any member left as Nothing is dropped from the outgoing XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendSmsRequestBody
        
        ''' <summary>
        ''' username and password are carried as ordinary string elements inside the message body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' The brackets are required because To is a keyword, and the serialized member name stays
        ''' "to". Recipients go in as an ArrayOfString, one "string" element per list entry.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public [to] As ServiceReference1.ArrayOfString
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public [from] As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public text As String
        
        ''' <summary>
        ''' isflash has no EmitDefaultValue setting, so it is always written, and False goes out as
        ''' an explicit element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public isflash As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public udh As String
        
        ''' <summary>
        ''' recId and status also appear in the response body with the same names and types, so the
        ''' request carries them alongside the reply's own copies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public recId As ServiceReference1.ArrayOfLong
        
        ''' <summary>
        ''' A Byte array is serialized as one base64 text element, not as one element per byte. A
        ''' Nothing array is omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public status() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns every argument to its matching field. The ArrayOfString, ArrayOfLong and Byte
        ''' array arguments are references, so later changes the caller makes to them show up in
        ''' this body.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal [to] As ServiceReference1.ArrayOfString, ByVal [from] As String, ByVal text As String, ByVal isflash As Boolean, ByVal udh As String, ByVal recId As ServiceReference1.ArrayOfLong, ByVal status() As Byte)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.to = [to]
            Me.from = [from]
            Me.text = text
            Me.isflash = isflash
            Me.udh = udh
            Me.recId = recId
            Me.status = status
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract, like SendSmsRequest. Its Body is read from the SendSmsResponse
    ''' element of the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SendSmsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Name:="SendSmsResponse", Order:=0)>  _
        Public Body As SendSmsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SendSmsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply fields, read in Order 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SendSmsResponseBody
        
        ''' <summary>
        ''' Always written on serialization. If the element is absent on receive, the field keeps
        ''' its default of 0, so a zero result and a missing one cannot be told apart here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public SendSmsResult As Integer
        
        ''' <summary>
        ''' May come back as Nothing, because members omitted under EmitDefaultValue False are
        ''' simply not set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public recId As ServiceReference1.ArrayOfLong
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public status() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result code and the references to the two arrays exactly as given, without
        ''' copying the arrays.
        ''' </summary>
        Public Sub New(ByVal SendSmsResult As Integer, ByVal recId As ServiceReference1.ArrayOfLong, ByVal status() As Byte)
            MyBase.New
            Me.SendSmsResult = SendSmsResult
            Me.recId = recId
            Me.status = status
        End Sub
    End Class
End Namespace
