' Holds the message bodies for a SOAP-style subscription service as plain data objects that
' XmlSerializer turns into XML and back. Two request shapes, orderService and updateService, each
' carry partner, operator, customer, request and subscription identifiers plus a nested
' accountData. vfExtendedHeader groups a trace identifier and a customerIdvf type/identifier pair,
' and the response classes carry a result code or a nested Items value. Every class follows the
' same pattern: a property setter writes its private backing field and then raises PropertyChanged
' with the property's own name. The Order values on the XmlElement attributes fix the element
' sequence on the wire, and the XmlType attribute places every type in one shared XML namespace.
Option Strict On
Option Explicit On


Namespace SFaturaEDM
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class updateService
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold state only; the XML element order comes from each property's Order
        ''' value, not from the order in which these fields are declared.
        ''' </summary>
        Private partnerIdField As String
        
        Private opcoIdField As String
        
        Private opcoCustomerIdField As String
        
        Private requestIdField As String
        
        Private opcoSubscriptionIdField As String
        
        ''' <summary>
        ''' Free-form string with no enumeration or check in this class, so whatever text is
        ''' assigned is written into the subscriptionUpdateAction element unchanged.
        ''' </summary>
        Private subscriptionUpdateActionField As String
        
        ''' <summary>
        ''' Nested object serialized as a child element whose own children are companyName then
        ''' email; when left as Nothing, XmlSerializer omits the accountData element entirely
        ''' because the attribute does not set IsNullable.
        ''' </summary>
        Private accountDataField As accountData
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property partnerId() As String
            Get
                Return Me.partnerIdField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' partnerId back sees the new value.
                Me.partnerIdField = value
                ' There is no comparison with the old value, so assigning the same string twice
                ' raises PropertyChanged twice.
                Me.RaisePropertyChanged("partnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property opcoId() As String
            Get
                Return Me.opcoIdField
            End Get
            Set
                Me.opcoIdField = value
                Me.RaisePropertyChanged("opcoId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property opcoCustomerId() As String
            Get
                Return Me.opcoCustomerIdField
            End Get
            Set
                Me.opcoCustomerIdField = value
                Me.RaisePropertyChanged("opcoCustomerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
                Me.RaisePropertyChanged("requestId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property opcoSubscriptionId() As String
            Get
                Return Me.opcoSubscriptionIdField
            End Get
            Set
                Me.opcoSubscriptionIdField = value
                Me.RaisePropertyChanged("opcoSubscriptionId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property subscriptionUpdateAction() As String
            Get
                Return Me.subscriptionUpdateActionField
            End Get
            Set
                Me.subscriptionUpdateActionField = value
                ' The name passed here must match the property name exactly, because listeners
                ' such as data bindings match PropertyChangedEventArgs.PropertyName against it;
                ' renaming the property without changing this string silently breaks those
                ' listeners.
                Me.RaisePropertyChanged("subscriptionUpdateAction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property accountData() As accountData
            Get
                Return Me.accountDataField
            End Get
            Set
                Me.accountDataField = value
                ' Replacing the accountData reference raises the event on this object, but later
                ' edits made through that same accountData instance raise only accountData's own
                ' PropertyChanged, not this one.
                Me.RaisePropertyChanged("accountData")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden delegate field named PropertyChangedEvent for this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before the null test means a handler removed on
            ' another thread between the test and the call cannot leave the invocation pointing at
            ' Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the setter only stores the value, so
            ' these objects work unchanged when used purely for serialization.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class accountData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' companyName and email are the only two elements of accountData; Order 0 and 1 place
        ''' companyName first in the XML.
        ''' </summary>
        Private companyNameField As String
        
        Private emailField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
                Me.RaisePropertyChanged("companyName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                ' Unqualified form means the email element is written without a namespace prefix
                ' or default namespace of its own, even though the containing type is namespaced.
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class customerIdvf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' customerIdvf is a pair of strings, type then identifier, with no validation of either
        ''' value in this class.
        ''' </summary>
        Private typeField As String
        
        Private identifierField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' The property is named type, so its XML element is also named type.
                Me.RaisePropertyChanged("type")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property identifier() As String
            Get
                Return Me.identifierField
            End Get
            Set
                Me.identifierField = value
                Me.RaisePropertyChanged("identifier")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class vfExtendedHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Its type, traceIdentifiervf, is not one of the classes in this file, and it is
        ''' serialized as the first child (Order 0) of the header.
        ''' </summary>
        Private traceIdentifierField As traceIdentifiervf
        
        ''' <summary>
        ''' Second child (Order 1) of the header; when it is set, the XML looks like customerId
        ''' containing type and then identifier.
        ''' </summary>
        Private customerIdField As customerIdvf
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property traceIdentifier() As traceIdentifiervf
            Get
                Return Me.traceIdentifierField
            End Get
            Set
                Me.traceIdentifierField = value
                Me.RaisePropertyChanged("traceIdentifier")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property customerId() As customerIdvf
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
                ' Replacing the whole customerId object raises the event here, but changing
                ' customerId.identifier in place raises only customerIdvf's own PropertyChanged.
                Me.RaisePropertyChanged("customerId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class orderServiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The response's only element; it is kept as a string, so callers must interpret its
        ''' content themselves.
        ''' </summary>
        Private resultCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property resultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                ' Assigning Nothing still raises the event, and the serializer then leaves
                ' resultCode out of the XML.
                Me.RaisePropertyChanged("resultCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class orderService
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' orderService carries the same identifiers as updateService in the same order, but it has
        ''' no subscriptionUpdateAction, so accountData moves from Order 6 there to Order 5 here.
        ''' </summary>
        Private partnerIdField As String
        
        Private opcoIdField As String
        
        Private opcoCustomerIdField As String
        
        Private requestIdField As String
        
        Private opcoSubscriptionIdField As String
        
        ''' <summary>
        ''' Sharing the accountData type with updateService means one populated accountData instance
        ''' can be assigned to either request.
        ''' </summary>
        Private accountDataField As accountData
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property partnerId() As String
            Get
                Return Me.partnerIdField
            End Get
            Set
                Me.partnerIdField = value
                Me.RaisePropertyChanged("partnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property opcoId() As String
            Get
                Return Me.opcoIdField
            End Get
            Set
                Me.opcoIdField = value
                Me.RaisePropertyChanged("opcoId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property opcoCustomerId() As String
            Get
                Return Me.opcoCustomerIdField
            End Get
            Set
                Me.opcoCustomerIdField = value
                Me.RaisePropertyChanged("opcoCustomerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
                Me.RaisePropertyChanged("requestId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property opcoSubscriptionId() As String
            Get
                Return Me.opcoSubscriptionIdField
            End Get
            Set
                Me.opcoSubscriptionIdField = value
                Me.RaisePropertyChanged("opcoSubscriptionId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property accountData() As accountData
            Get
                Return Me.accountDataField
            End Get
            Set
                Me.accountDataField = value
                ' With Order 5, accountData is the last element and follows opcoSubscriptionId;
                ' for example, setting accountData before partnerId in code still produces
                ' partnerId first in the XML.
                Me.RaisePropertyChanged("accountData")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetErpResponseX
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Items content is held as one string, so any structure inside it reaches callers as
        ''' text.
        ''' </summary>
        Private itemsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Items() As String
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                ' The raised name is Items with a capital I, matching the property and the element
                ' name, not the lowercase backing field.
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class GetErpResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' GetErpResponse wraps GetErpResponseX under an element that has the same name, so the
        ''' response nests twice, for example Items containing Items containing the text.
        ''' </summary>
        Private itemsField As GetErpResponseX
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Items() As GetErpResponseX
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
                ' Assigning a new GetErpResponseX raises the event here, while setting Items on
                ' the inner object notifies only that inner object's subscribers.
                Me.RaisePropertyChanged("Items")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the other classes; each class declares its own event and
            ' raiser because they share no base class beyond Object.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
