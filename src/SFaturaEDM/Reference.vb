Option Strict On
Option Explicit On

Namespace SFaturaEDM
    
    ''' <summary>
    ''' Request carrying only the Token element. The type belongs to the tempuri.org namespace,
    ''' while the Unqualified form writes the Token child element without a namespace, so the
    ''' receiving side must expect unqualified children. Stepping into these members in the debugger
    ''' passes over them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class MaliMusavirListRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing leaves the Token element out of the request entirely, while an empty string
        ''' sends an empty Token element.
        ''' </summary>
        Private tokenField As String
        
        '''<summary>
        '''Gets or sets the token value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                ' There is no equality check or validation: assigning the same value, or Nothing,
                ' still stores it and still raises the notification.
                Me.tokenField = value
                ' The string must match the property name exactly, because listeners that bind by
                ' name compare against it; renaming the property without this string breaks them
                ' silently.
                Me.RaisePropertyChanged("Token")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters called by the
            ' deserializer on a fresh object notify no one. The event is raised after the field is
            ' stored, so handlers read the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Header wrapper holding a single traceIdentifier; if that is Nothing, the element is omitted
    ''' and the header serializes with no children.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class vfHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private traceIdentifierField As traceIdentifiervf
        
        '''<summary>
        '''Gets or sets the traceIdentifier value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property traceIdentifier() As traceIdentifiervf
            Get
                Return Me.traceIdentifierField
            End Get
            Set
                ' Changes made inside the held traceIdentifiervf, such as a new referenceId, raise
                ' on that object only, not on this header.
                Me.traceIdentifierField = value
                Me.RaisePropertyChanged("traceIdentifier")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Trace details carried inside vfHeader. Every string member that is Nothing is left out of
    ''' the XML, but timestamp is always present.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class traceIdentifiervf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires it on every serialized member of the
        ''' type. Elements are written as applicationId, serviceId, serviceInterfaceVersion,
        ''' timestamp, referenceId, identityId, and renumbering or inserting a member changes the
        ''' element order the service receives.
        ''' </summary>
        Private applicationIdField As String
        
        Private serviceIdField As String
        
        Private serviceInterfaceVersionField As String
        
        ''' <summary>
        ''' Date is a value type, so this element is always written; if it is never set, the minimum
        ''' Date value goes out rather than the element being left out. The offset in the text
        ''' depends on the Kind of the assigned value: Utc ends in Z, Local carries the machine's
        ''' offset, and Unspecified carries none.
        ''' </summary>
        Private timestampField As Date
        
        Private referenceIdField As String
        
        Private identityIdField As String
        
        '''<summary>
        '''Gets or sets the applicationId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property applicationId() As String
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
                Me.RaisePropertyChanged("applicationId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the serviceId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property serviceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
                Me.RaisePropertyChanged("serviceId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the serviceInterfaceVersion value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property serviceInterfaceVersion() As String
            Get
                Return Me.serviceInterfaceVersionField
            End Get
            Set
                Me.serviceInterfaceVersionField = value
                Me.RaisePropertyChanged("serviceInterfaceVersion")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the timestamp value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                ' Assigning a Date with the same instant but a different Kind still changes the
                ' serialized text.
                Me.timestampField = value
                Me.RaisePropertyChanged("timestamp")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the referenceId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property referenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
                Me.RaisePropertyChanged("referenceId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the identityId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property identityId() As String
            Get
                Return Me.identityIdField
            End Get
            Set
                Me.identityIdField = value
                Me.RaisePropertyChanged("identityId")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' resultCode is kept as text and never parsed here. If the element is absent from a reply, the
    ''' property stays Nothing, so callers must handle Nothing as well as unexpected codes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PostEventResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private resultCodeField As String
        
        '''<summary>
        '''Gets or sets the resultCode value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property resultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                Me.RaisePropertyChanged("resultCode")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' newTariff is free text; no list of allowed tariffs is enforced by this type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class tariffChange
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private newTariffField As String
        
        '''<summary>
        '''Gets or sets the newTariff value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property newTariff() As String
            Get
                Return Me.newTariffField
            End Get
            Set
                Me.newTariffField = value
                Me.RaisePropertyChanged("newTariff")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds at most one tariffChange; if that is Nothing, this element serializes with no
    ''' children.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class changeEvent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tariffChangeField As tariffChange
        
        '''<summary>
        '''Gets or sets the tariffChange value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property tariffChange() As tariffChange
            Get
                Return Me.tariffChangeField
            End Get
            Set
                ' Only replacing the reference raises a notification here. Setting newTariff on
                ' the held tariffChange raises on that object alone, so listeners on this
                ' changeEvent do not hear it.
                Me.tariffChangeField = value
                Me.RaisePropertyChanged("tariffChange")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' lostOrStolenFlag is a string rather than a Boolean, so the serializer accepts any text for
    ''' it instead of only true or false.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class accountEvent
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private accountActivityActionField As String
        
        Private lostOrStolenFlagField As String
        
        '''<summary>
        '''Gets or sets the accountActivityAction value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property accountActivityAction() As String
            Get
                Return Me.accountActivityActionField
            End Get
            Set
                Me.accountActivityActionField = value
                Me.RaisePropertyChanged("accountActivityAction")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the lostOrStolenFlag value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property lostOrStolenFlag() As String
            Get
                Return Me.lostOrStolenFlagField
            End Get
            Set
                Me.lostOrStolenFlagField = value
                Me.RaisePropertyChanged("lostOrStolenFlag")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Event request written in this order: customerId, eventTimestamp, accountEvent, changeEvent.
    ''' Both string members are sent as given, with no format check.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PostEventRequest
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' customerId is sent as given; an empty string is written as an empty element, while
        ''' Nothing omits the element.
        ''' </summary>
        Private customerIdField As String
        
        ''' <summary>
        ''' Unlike the timestamp in the trace header, this is a plain string, so no date format is
        ''' produced or checked here; the caller decides the exact text that is sent.
        ''' </summary>
        Private eventTimestampField As String
        
        ''' <summary>
        ''' When left as Nothing, the accountEvent element is omitted from the XML rather than
        ''' written empty, and the same holds for changeEvent; the serializer lets a request carry
        ''' either, both or neither.
        ''' </summary>
        Private accountEventField As accountEvent
        
        Private changeEventField As changeEvent
        
        '''<summary>
        '''Gets or sets the customerId value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property customerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
                Me.RaisePropertyChanged("customerId")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the eventTimestamp value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property eventTimestamp() As String
            Get
                Return Me.eventTimestampField
            End Get
            Set
                Me.eventTimestampField = value
                Me.RaisePropertyChanged("eventTimestamp")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the accountEvent value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property accountEvent() As accountEvent
            Get
                Return Me.accountEventField
            End Get
            Set
                ' Listeners on this request hear only when the accountEvent reference is replaced,
                ' not when accountActivityAction or lostOrStolenFlag change on the held object.
                Me.accountEventField = value
                Me.RaisePropertyChanged("accountEvent")
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the changeEvent value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property changeEvent() As changeEvent
            Get
                Return Me.changeEventField
            End Get
            Set
                Me.changeEventField = value
                Me.RaisePropertyChanged("changeEvent")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as PostEventResponse, but a separate type, so a value of one cannot be assigned
    ''' where the other is expected.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class updateServiceResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private resultCodeField As String
        
        '''<summary>
        '''Gets or sets the resultCode value.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property resultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                Me.RaisePropertyChanged("resultCode")
            End Set
        End Property
        
        '''<summary>
        '''Raised when a property is changed.
        '''</summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<summary>
        '''Raises the PropertyChanged event.
        '''</summary>
        '''<param name="propertyName">The property name.</param>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
